Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' Each test starts the program through its Main, so that Form1 is the main form that the program opens.
Public Class ProgramaTests

    ' Runs the program until it ends; acao gets its window once it is open, on the program's own thread.
    Private Shared Sub Executa(ByVal acao As Action(Of Form))
        ' The tick runs on the program's own thread once Main's message loop is pumping; stopping
        ' the timer first makes acao run only once, with Application.OpenForms(0) being the first
        ' form opened.
        Dim relogio As New Timer With {.Interval = 100}
        AddHandler relogio.Tick, Sub()
                                     relogio.Stop()
                                     acao(Application.OpenForms(0))
                                 End Sub
        relogio.Start()
        ' Invoke blocks until the program's message loop ends, so acao must close the window or
        ' Executa never returns.
        GetType(VBNET_DocumentoWord.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
    End Sub

    <Fact>
    Public Sub AbreAJanelaComOTituloEOTextoPadrao()
        ' Values are captured in the callback and asserted only after Executa returns, once the
        ' program has ended.
        Dim titulo As String = Nothing, textoDoTitulo As String = Nothing, texto As String = Nothing
        Executa(Sub(janela)
                    titulo = janela.Text
                    textoDoTitulo = janela.Controls("txtTitulo").Text
                    texto = janela.Controls("txtTexto").Text
                    janela.Close()
                End Sub)
        Assert.Equal("Gerando Documentos no Word", titulo)
        Assert.Equal("Exemplo de documento gerado pelo Visual Studio", textoDoTitulo)
        Assert.StartsWith("Este documento foi gerado", texto)
    End Sub

    <Fact>
    Public Sub SairMostraOAvisoEEncerra()
        ' The tick takes the second open form as the notice and clicks its only button.
        Dim aviso As Form = Nothing, fechada As Boolean
        Dim fechaAviso As New Timer With {.Interval = 100}
        AddHandler fechaAviso.Tick, Sub()
                                        fechaAviso.Stop()
                                        aviso = Application.OpenForms(1)
                                        aviso.Controls.OfType(Of Button).Single().PerformClick()
                                    End Sub
        Executa(Sub(janela)
                    ' Started before the click because, if Sair opens the notice modally,
                    ' PerformClick does not return until the notice closes.
                    fechaAviso.Start()
                    CType(janela.Controls("BtnSair"), Button).PerformClick()
                    ' Closing only when Sair did not dispose the window still lets Executa return,
                    ' so the assert fails instead of hanging.
                    fechada = janela.IsDisposed
                    If Not fechada Then janela.Close()
                End Sub)
        Assert.Equal("Encerrar", aviso.Text)
        Assert.True(fechada)
    End Sub

    <Fact>
    Public Sub GerarDigitaTituloDataETextoFormatados()
        ' TypeText writes to Console.Out, so output is captured here; Finally restores the console
        ' even if Executa throws.
        Dim saida As New StringWriter()
        Dim anterior As TextWriter = Console.Out
        Console.SetOut(saida)
        Try
            Executa(Sub(janela)
                        janela.Controls("txtTitulo").Text = "Relatório"
                        ' TypeText turns each line break into a paragraph break; the empty piece
                        ' between the two breaks types no text.
                        janela.Controls("txtTexto").Text = "Primeira linha" & vbCrLf & "Segunda linha" & vbCrLf & vbCrLf & "Terceira linha"
                        CType(janela.Controls("BtnGerar"), Button).PerformClick()
                        janela.Close()
                    End Sub)
        Finally
            Console.SetOut(anterior)
        End Try
        ' RemoveEmptyEntries drops the blank lines left by Documents.Add's leading WriteLine and
        ' by the empty paragraph.
        Dim linhas As String() = saida.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal({"Document normal.dot",
                      "[wdAlignParagraphCenter 14 Bold wdUnderlineThick] Relatório",
                      "[wdAlignParagraphRight 12 wdUnderlineNone] " & Now.ToShortDateString(),
                      "[wdAlignParagraphJustify 12 wdUnderlineNone] Primeira linha",
                      "[wdAlignParagraphJustify 12 wdUnderlineNone] Segunda linha",
                      "[wdAlignParagraphJustify 12 wdUnderlineNone] Terceira linha"}, linhas)
    End Sub
End Class

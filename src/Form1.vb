Imports Microsoft.Office.Interop

Public Class Form1

    Dim linhas As String()

    Private Sub BtnGerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGerar.Click

        ' Each element has no line break of its own, and a blank line in the text box becomes an
        ' empty element.
        linhas = Split(txtTexto.Text, vbCrLf)

        ' Must run after the split, since GeraDocumentoWord reads linhas.
        GeraDocumentoWord()
    End Sub

    Private Sub GeraDocumentoWord()

        ' Every click starts a new Word instance, which this tool never saves or closes.
        Dim wdApp As Word.Application
        Dim wdDoc As Word.Document

        ' Cria a instância na memória para uma instância
        ' do objeto Word.Application 
        wdApp = New Word.Application

        ' Adiciona um documento a coleção Documents
        wdDoc = wdApp.Documents.Add("normal.dot", False, 0, True)

        ' Define a visibilidade da aplicação
        wdApp.Visible = True

        ' Ativa o documento
        wdDoc.Activate()

        ' Define a fonte usada no texto
        wdApp.Selection.Font.Size = 14
        ' Selection formatting applies to text typed after it, so it is set before the title.
        wdApp.Selection.Font.Bold = True
        wdApp.Selection.Font.Underline = Word.WdUnderline.wdUnderlineThick

        ' Insere um parágrafo
        wdApp.Selection.TypeParagraph()

        ' Centraliza o texto
        wdApp.Selection.ParagraphFormat.Alignment = Word.WdParagraphAlignment.wdAlignParagraphCenter
        wdApp.Selection.TypeText(txtTitulo.Text)

        wdApp.Selection.TypeText(vbCrLf)   ' Insere uma linha em branco
        wdApp.Selection.TypeText(vbCrLf)
        wdApp.Selection.Font.Size = 12
        wdApp.Selection.Font.Bold = False
        wdApp.Selection.Font.Underline = Word.WdUnderline.wdUnderlineNone

        ' Alinha o texto a direita
        wdApp.Selection.ParagraphFormat.Alignment = Word.WdParagraphAlignment.wdAlignParagraphRight
        ' The breaks after the date begin paragraphs that stay right-aligned until the alignment
        ' is changed below.
        wdApp.Selection.TypeText(Now.ToShortDateString() & vbCrLf & vbCrLf)

        ' Formatação do texto
        wdApp.Selection.Font.Size = 12
        wdApp.Selection.Font.Bold = False
        wdApp.Selection.Font.Underline = Word.WdUnderline.wdUnderlineNone

        ' Justifica o texto
        wdApp.Selection.ParagraphFormat.Alignment = Word.WdParagraphAlignment.wdAlignParagraphJustify
        wdApp.Selection.TypeText(vbCrLf)  ' Insere uma linha em branco

        For Each linha As String In linhas

            ' Each element ends its own paragraph, so an empty one leaves a blank line.
            wdApp.Selection.TypeText(linha & vbCrLf)

        Next

    End Sub

    Private Sub BtnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSair.Click
        ' Close ends only this form; Word stays open.
        MessageBox.Show("Atenção ! Salve o documento Word e encerra o programa.", "Encerrar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Close()

    End Sub
End Class

' Stand-in for Microsoft Word, which these machines lack. It keeps no document: it writes to standard
' output what the program types, each piece of text with the formatting in force when it was typed.

Public Enum WdUnderline
    wdUnderlineNone = 0
    wdUnderlineThick = 6
End Enum

Public Enum WdParagraphAlignment
    wdAlignParagraphCenter = 1
    wdAlignParagraphRight = 2
    wdAlignParagraphJustify = 3
End Enum

Public Class Application
    Public ReadOnly Property Documents As New Documents
    Public ReadOnly Property Selection As New Selection
    Public Property Visible As Boolean
End Class

Public Class Documents
    Public Function Add(ByVal Template As Object, ByVal NewTemplate As Object, ByVal DocumentType As Object, ByVal Visible As Object) As Document
        Console.WriteLine()
        Console.Write("Document {0}", Template)
        Return New Document
    End Function
End Class

Public Class Document
    Public Sub Activate()
    End Sub
End Class

Public Class Selection
    Public ReadOnly Property Font As New Font
    Public ReadOnly Property ParagraphFormat As New ParagraphFormat

    Public Sub TypeParagraph()
        Console.WriteLine()
    End Sub

    ' A line break in the text starts a paragraph, as in Word.
    Public Sub TypeText(ByVal Text As String)
        Dim partes As String() = Split(Replace(Text, vbCrLf, vbLf), vbLf)
        For i As Integer = 0 To partes.Length - 1
            If i > 0 Then TypeParagraph()
            If partes(i) <> "" Then
                Console.Write("[{0} {1}{2} {3}] {4}", ParagraphFormat.Alignment, Font.Size, If(Font.Bold, " Bold", ""), Font.Underline, partes(i))
            End If
        Next
    End Sub
End Class

Public Class Font
    Public Property Size As Single
    Public Property Bold As Boolean
    Public Property Underline As WdUnderline
End Class

Public Class ParagraphFormat
    Public Property Alignment As WdParagraphAlignment
End Class

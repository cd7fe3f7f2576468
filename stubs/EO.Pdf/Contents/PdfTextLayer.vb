' Stand-in for EO.Pdf (not served by any registry here): a block of text in one font and colour.
Namespace EO.Pdf.Contents
    Public Class PdfTextLayer
        Public Property Font As Drawing.PdfFont
        Public Property NonStrokingColor As Color = Color.Black
        Public ReadOnly Property Contents As New List(Of PdfTextContent)
    End Class
End Namespace

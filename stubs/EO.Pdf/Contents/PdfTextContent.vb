' Stand-in for EO.Pdf (not served by any registry here): one string placed at an offset on the page.
Namespace EO.Pdf.Contents
    Public Enum PdfTextPositionMode
        Normal
    End Enum

    Public Class PdfTextContent
        Public ReadOnly Property Text As String
        Public Property PositionMode As PdfTextPositionMode
        ''' <summary>In points, from the page's left edge and from its bottom edge.</summary>
        Public Property Offset As Drawing.PdfPoint

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub
    End Class
End Namespace

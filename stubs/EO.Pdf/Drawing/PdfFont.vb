' Stand-in for EO.Pdf (not served by any registry here): a font taken from a System.Drawing.Font.
Namespace EO.Pdf.Drawing
    Public Class PdfFont
        Private ReadOnly Family As String
        Private ReadOnly SizeInPoints As Single
        Private ReadOnly Style As FontStyle

        Public Sub New(ByVal font As Font)
            Family = font.FontFamily.Name
            SizeInPoints = font.SizeInPoints
            Style = font.Style
        End Sub

        ''' <summary>XFontStyle numbers bold, italic, underline and strikeout as FontStyle does.</summary>
        Friend Function ToXFont() As XFont
            Return New XFont(Family, SizeInPoints, CType(CInt(Style), XFontStyle))
        End Function
    End Class

    Public Structure PdfPoint
        Public ReadOnly Property X As Single
        Public ReadOnly Property Y As Single

        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure
End Namespace

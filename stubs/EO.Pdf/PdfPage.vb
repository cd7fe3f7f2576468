' Stand-in for EO.Pdf (not served by any registry here): a page whose added text layers are drawn with PdfSharpCore.
Namespace EO.Pdf
    Public Class PdfPage
        ''' <summary>Set on a page that carries the evaluation notice, so that a page saved again, or
        ''' reopened from a saved file, gets no second notice.</summary>
        Private Const NoticeKey As String = "/EvaluationNotice"

        Friend ReadOnly Page As PdfSharpCore.Pdf.PdfPage

        Public ReadOnly Property Contents As New List(Of Global.EO.Pdf.Contents.PdfTextLayer)

        Friend Sub New(ByVal page As PdfSharpCore.Pdf.PdfPage)
            Me.Page = page
        End Sub

        ''' <summary>Draws the layers added since the last save; offsets count from the page's
        ''' bottom-left corner, XGraphics counts y from the top.</summary>
        Friend Sub Draw(ByVal withNotice As Boolean)
            withNotice = withNotice AndAlso Not Page.Elements.ContainsKey(NoticeKey)
            If Contents.Count = 0 AndAlso Not withNotice Then Return
            Using Graphics As XGraphics = XGraphics.FromPdfPage(Page, XGraphicsPdfPageOptions.Append)
                For Each Layer As Global.EO.Pdf.Contents.PdfTextLayer In Contents
                    Dim Brush As New XSolidBrush(XColor.FromArgb(Layer.NonStrokingColor.ToArgb()))
                    Dim Font As XFont = Layer.Font.ToXFont()
                    For Each Text As Global.EO.Pdf.Contents.PdfTextContent In Layer.Contents
                        Graphics.DrawString(Text.Text, Font, Brush, Text.Offset.X, Page.Height.Point - Text.Offset.Y, XStringFormats.BaseLineLeft)
                    Next
                Next
                If withNotice Then
                    Graphics.DrawString("EO.Pdf evaluation - this file was created by an unlicensed copy", New XFont("Arial", 8), XBrushes.Red, 10, 10, XStringFormats.TopLeft)
                    Page.Elements.SetBoolean(NoticeKey, True)
                End If
            End Using
            Contents.Clear()
        End Sub
    End Class
End Namespace

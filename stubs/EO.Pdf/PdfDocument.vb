' Stand-in for EO.Pdf (not served by any registry here): opens, merges and saves PDF files through PdfSharpCore.
Imports PdfSharpCore.Pdf.IO

Namespace EO.Pdf
    Public Class PdfDocument
        Private ReadOnly Document As PdfSharpCore.Pdf.PdfDocument

        ''' <summary>Zero-based, in page order.</summary>
        Public ReadOnly Property Pages As New List(Of PdfPage)

        Public Sub New()
            Document = New PdfSharpCore.Pdf.PdfDocument()
        End Sub

        ''' <summary>Opens a PDF file; its pages can then be merged into another document.</summary>
        Public Sub New(ByVal fileName As String)
            Document = PdfReader.Open(fileName, PdfDocumentOpenMode.Import)
            For Each Page As PdfSharpCore.Pdf.PdfPage In Document.Pages
                Pages.Add(New PdfPage(Page))
            Next
        End Sub

        ''' <summary>A new document holding all pages of the given documents, in order.</summary>
        Public Shared Function Merge(ByVal documents As PdfDocument()) As PdfDocument
            Dim Result As New PdfDocument()
            For Each Source As PdfDocument In documents
                For Each Page As PdfPage In Source.Pages
                    Result.Pages.Add(New PdfPage(Result.Document.AddPage(Page.Page)))
                Next
            Next
            Return Result
        End Function

        ''' <summary>
        ''' Draws the text layers added to each page, and while the runtime is unlicensed a one-line
        ''' evaluation notice, then writes the file.
        ''' </summary>
        Public Sub Save(ByVal fileName As String)
            For Each Page As PdfPage In Pages
                Page.Draw(Not Runtime.IsLicensed)
            Next
            Document.Save(fileName)
        End Sub
    End Class
End Namespace

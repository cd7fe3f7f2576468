Imports System.Diagnostics
Imports System.Text.RegularExpressions

''' <summary>A word of a page as pdftotext -bbox reads it, in points from the top-left corner.</summary>
Public Class Word
    Public Text As String
    Public X As Double
    Public Y As Double
End Class

''' <summary>Reads back the pages that the stand-in printer (cups-pdf) writes to $HOME/PDF, and PDF files.</summary>
Public Module Printer
    Private ReadOnly Folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>Runs a print job and returns the words of each page printed by it.</summary>
    Public Function Printed(ByVal job As Action) As List(Of List(Of Word))
        Dim Before = If(Directory.Exists(Folder), Directory.GetFiles(Folder), New String() {})
        job()
        Dim Pages As New List(Of List(Of Word))
        For Attempt = 1 To 100
            If Run("lpstat", "-o").Trim() = "" Then Exit For
            Thread.Sleep(200)
        Next
        If Directory.Exists(Folder) Then
            For Each File In Directory.GetFiles(Folder).Except(Before).OrderBy(Function(f) IO.File.GetLastWriteTime(f))
                Pages.AddRange(Read(File))
            Next
        End If
        Return Pages
    End Function

    ''' <summary>The words of each page of a PDF file, in reading order.</summary>
    Public Function Read(ByVal file As String) As List(Of List(Of Word))
        Dim Pages As New List(Of List(Of Word))
        For Each Page As Match In Regex.Matches(Run("pdftotext", "-bbox """ & file & """ -"), "<page [^>]*>(.*?)</page>", RegexOptions.Singleline)
            Pages.Add((From W As Match In Regex.Matches(Page.Groups(1).Value, "xMin=""([\d.]+)"" yMin=""([\d.]+)""[^>]*>([^<]*)<")
                       Select New Word With {.X = Double.Parse(W.Groups(1).Value, Globalization.CultureInfo.InvariantCulture),
                                             .Y = Double.Parse(W.Groups(2).Value, Globalization.CultureInfo.InvariantCulture),
                                             .Text = Net.WebUtility.HtmlDecode(W.Groups(3).Value)}).ToList())
        Next
        Return Pages
    End Function

    ''' <summary>The text of a page, its words joined by single spaces.</summary>
    Public Function Line(ByVal page As List(Of Word)) As String
        Return String.Join(" ", page.Select(Function(w) w.Text))
    End Function

    ''' <summary>Writes a PDF file with one letter-size page (612 by 792 points) for each text.</summary>
    Public Sub MakePdf(ByVal file As String, ByVal ParamArray pageTexts As String())
        Using Document As New PdfSharpCore.Pdf.PdfDocument()
            For Each PageText In pageTexts
                Dim Page = Document.AddPage()
                Page.Size = PdfSharpCore.PageSize.Letter
                Using Graphics = PdfSharpCore.Drawing.XGraphics.FromPdfPage(Page)
                    Graphics.DrawString(PageText, New PdfSharpCore.Drawing.XFont("Arial", 20), PdfSharpCore.Drawing.XBrushes.Black, 200, 300)
                End Using
            Next
            Document.Save(file)
        End Using
    End Sub

    Private Function Run(ByVal program As String, ByVal arguments As String) As String
        Dim Info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using P = Process.Start(Info)
            Dim Output = P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Return Output
        End Using
    End Function
End Module

' Stand-in for EO.Pdf (not served by any registry here): its licence call, written from the program's one caller.
Namespace EO.Pdf
    Public NotInheritable Class Runtime
        Private Sub New()
        End Sub

        ''' <summary>
        ''' This stand-in holds no valid key, so every key is refused and the runtime stays
        ''' unlicensed. As an unlicensed evaluation run it keeps working, and PdfDocument.Save puts
        ''' an evaluation notice on each page it saves.
        ''' </summary>
        Public Shared Sub AddLicense(ByVal licenseKey As String)
        End Sub

        Friend Shared ReadOnly Property IsLicensed As Boolean
    End Class
End Namespace

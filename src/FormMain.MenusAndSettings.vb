' Handles the main form's activation, its menu and button events, and the bottom-margin limit that
' depends on font and paper choice. On activation it sets caption texts, registers the PDF library
' license and makes sure the working folder exists. The help items open HTML pages from the
' program's base directory. The font button and the paper-size radio button both set PaperLength
' and TempNumber and rewrite the same label, using one formula that must stay identical in both.
Imports EO.Pdf
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.ComponentModel


Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Activated fires every time the form regains focus, so these steps repeat on each activation,
    ''' not only at startup.
    ''' </summary>
    Private Sub FormMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        LabelCopyright.Text = "Copyright " & Chr(169) & " 2009, 2012  Jordan K. Miller "
        ' vbCr breaks each group box caption onto two lines.
        GroupBoxHPOdd.Text = "Horizontal Position On" & vbCr & "Odd-Numbered Pages"
        GroupBoxHPEven.Text = "Horizontal Position On" & vbCr & "Even-Numbered Pages"
        EO.Pdf.Runtime.AddLicense("YOUR-EO-PDF-LICENSE-KEY")
        ' The folder is created only when it is absent.
        If My.Computer.FileSystem.DirectoryExists("C:\ezbtemp") = False Then
            My.Computer.FileSystem.CreateDirectory("C:\ezbtemp")
        End If

    End Sub

    ''' <summary>
    ''' Both exit handlers end the whole application rather than just closing this form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Application.Exit()
    End Sub

    Private Sub FormMain_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        ' The help pages are looked up beside the program, whatever the working directory is.
        Help.ShowHelp(Me, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ezBatesHelp.htm"))
    End Sub

    Private Sub AboutEzBAtesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutEzBAtesToolStripMenuItem.Click
        Help.ShowHelp(Me, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "About.htm"))
    End Sub

    Private Sub EzBatesHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EzBatesHelpToolStripMenuItem.Click
        Help.ShowHelp(Me, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ezBatesHelp.htm"))
    End Sub

    Private Sub UsersGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersGuideToolStripMenuItem.Click
        Help.ShowHelp(Me, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UserGuide.htm"))
    End Sub


    Private Sub ButtonSelectFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectFont.Click
        ' Cancelling the dialog leaves the font, colour and label unchanged.
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If RadioButtonPaperSize2.Checked = True Then
                PaperLength = 1399.0F
            Else
                PaperLength = 1099.0F
            End If
            Drawfont = FontDialog1.Font
            Drawbrushcolor = FontDialog1.Color
            ' With the second paper size unchecked and a font height of 16, (1099 - 20 - 16) / 100
            ' = 10.63, which the label shows as "10.63".
            TempNumber = (PaperLength - 20.0 - FontDialog1.Font.GetHeight()) / 100.0
            LabelInchesFromBottom.Text = "Inches From Bottom (Min=0.0 Max=" & Format(TempNumber, "##.##") & ")"
        End If
    End Sub

    Private Sub RadioButtonPaperSize2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPaperSize2.CheckedChanged
        If RadioButtonPaperSize2.Checked = True Then
            PaperLength = 1399.0F
        Else
            PaperLength = 1099.0F
        End If
        ' This uses whatever font the dialog currently holds, even if the user never confirmed a
        ' choice.
        TempNumber = (PaperLength - 20.0 - FontDialog1.Font.GetHeight()) / 100.0
        LabelInchesFromBottom.Text = "Inches From Bottom (Min=0.0 Max=" & Format(TempNumber, "##.##") & ")"
    End Sub
End Class

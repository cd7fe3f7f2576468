Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Reflection

Public Class StartTests
    Inherits App

    <Fact>
    Public Sub StartOpensTheDefaultFormMainAndActivates()
        ' The form the tests drive is the same object as the project's default FormMain instance.
        Assert.Same(Main, [On](Function() ezBates_SE_6._2_Demo.My.MyProject.Forms.FormMain))
        Assert.StartsWith("ezBates Special Edition 6.1 Demo", Text(Main))
        Assert.Equal("Copyright " & ChrW(169) & " 2009, 2012  Jordan K. Miller ", Text(Main.LabelCopyright))
        Assert.Equal("Horizontal Position On" & vbCr & "Odd-Numbered Pages", Text(Main.GroupBoxHPOdd))
        Assert.Equal("Horizontal Position On" & vbCr & "Even-Numbered Pages", Text(Main.GroupBoxHPEven))
        Assert.True(Directory.Exists("C:\ezbtemp"))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ExitEndsTheProgram(ByVal fromMenu As Boolean)
        ' Either exit path must end the run and dispose the main form.
        If fromMenu Then Click(Main.ExitToolStripMenuItem) Else Click(Main.ButtonExit)
        Assert.True(Ended())
        Assert.True(Main.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpItemsHandTheViewerAnExistingPage()
        Dim Folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim Opened = Path.Combine(Folder, "opened")
        Dim Viewer = Path.Combine(Folder, "viewer")
        ' The script appends each path it is given as a line in the "opened" file. The test
        ' expects help requests to reach it through MONO_HELP_VIEWER.
        File.WriteAllText(Viewer, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & Opened & """" & vbLf)
        Process.Start("chmod", "+x """ & Viewer & """").WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Viewer)

        ' A file dialog or a shortcut may leave another working folder.
        Environment.CurrentDirectory = Folder
        Finish(Click(Main.EzBatesHelpToolStripMenuItem))
        Finish(Click(Main.AboutEzBAtesToolStripMenuItem))
        Finish(Click(Main.UsersGuideToolStripMenuItem))
        ' The form's help-button handler is protected, so it is invoked by reflection on the UI
        ' thread to make the fourth request.
        [On](Sub() GetType(Form).GetMethod("OnHelpButtonClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main, {New CancelEventArgs()}))

        ' The viewer runs outside the test, so the file is polled for up to about ten seconds
        ' until all four paths have arrived.
        For Attempt = 1 To 100
            If File.Exists(Opened) AndAlso File.ReadAllLines(Opened).Length = 4 Then Exit For
            Thread.Sleep(100)
        Next
        Dim Pages = File.ReadAllLines(Opened)
        ' Arrival order is not fixed, so the names are sorted before comparing. The help menu item
        ' and the help button both open ezBatesHelp.htm.
        Assert.Equal({"About.htm", "UserGuide.htm", "ezBatesHelp.htm", "ezBatesHelp.htm"}, Pages.Select(AddressOf Path.GetFileName).OrderBy(Function(p) p, StringComparer.Ordinal))
        ' The working folder was moved to the temp folder, so a path that only resolves relative
        ' to the program's own folder would fail this check.
        Assert.All(Pages, Sub(p) Assert.True(File.Exists(p), p))
    End Sub

    <Fact>
    Public Sub FontAndPaperSizeSetTheInchesFromBottomLimit()
        Dim Pending = Click(Main.ButtonSelectFont)
        Dim Window = Dialog()
        [On](Sub()
                 ' The font dialog's size list is found as the list box holding an item "20".
                 Dim Sizes = Window.Controls.OfType(Of ListBox)().First(Function(l) l.Items.Contains("20"))
                 Sizes.SelectedIndex = Sizes.Items.IndexOf("20")
             End Sub)
        Answer("OK")
        Finish(Pending)
        Dim Height = [On](Function() Main.FontDialog1.Font.GetHeight())
        Assert.Equal(20.0F, [On](Function() Main.FontDialog1.Font.Size))
        ' The letter limit is (1099 - 20 - font height) / 100 inches, so a height of 31 would give
        ' 10.48. Legal uses 1399, which is 300 hundredths, or 3 inches, more.
        Assert.Equal("Inches From Bottom (Min=0.0 Max=" & Format((1099 - 20 - Height) / 100, "##.##") & ")", Text(Main.LabelInchesFromBottom))
        [On](Sub() Main.RadioButtonPaperSize2.Checked = True)
        Assert.Equal("Inches From Bottom (Min=0.0 Max=" & Format((1399 - 20 - Height) / 100, "##.##") & ")", Text(Main.LabelInchesFromBottom))
    End Sub

    <Fact>
    Public Sub TextToFollowShowsSpacesAsUnderscoresAndPrintsThemAsSpaces()
        SetText(Main.TextBoxTextToFollowPageNumber, " of 9")
        ' A typed space is shown as an underscore in the box but printed as a space.
        Assert.Equal("_of_9", Text(Main.TextBoxTextToFollowPageNumber))
        Paper()
        Dim Pages = Printed(Sub() PrintNext())
        Assert.Equal("Demo 1 of 9", Line(Pages.Single()))
    End Sub
End Class

''' <summary>
''' Tests the project of PDF files. They build small PDFs in their own temp folder, add them through
''' the open dialog, and edit the list through Form2. Then they save the merged result and read it
''' back with Read. Every dialog step follows one pattern: Click or Begin starts an action that
''' stays pending while a window is open, the window is answered, and Finish waits for the action to
''' end. The list shown on the form is the shared state that each step changes and the assertions
''' check.
''' </summary>
Public Class PdfTests
    Inherits App

    ''' <summary>
    ''' Each test instance gets a new, randomly named folder, so files from different tests never
    ''' collide.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ''' <summary>Adds PDF files (named A, B, ... with the given page counts) through the open dialog.</summary>
    Private Function AddFiles(ByVal ParamArray pageCounts As Integer()) As String()
        ' Files are named A, B, C by their position, and each page holds its file letter plus its
        ' page number, such as "B3". This lets merged output be traced back to its source.
        Dim Files = pageCounts.Select(Function(count, index)
                                          Dim Name = ChrW(AscW("A"c) + index)
                                          Dim FileName = Path.Combine(Folder, Name & ".pdf")
                                          MakePdf(FileName, Enumerable.Range(1, count).Select(Function(n) Name & n).ToArray())
                                          Return FileName
                                      End Function).ToArray()
        Dim Pending = Click(Main.ButtonAddPDFFileToProject)
        ' The paths are quoted and joined with spaces so that one answer to the open dialog
        ' selects all the files together.
        ChooseFiles(String.Join(" ", Files.Select(Function(f) """" & f & """")), "Open")
        Finish(Pending)
        Return Files
    End Function

    Private Function Listed() As String()
        ' Strips folder and extension so entries compare as the bare letters A, B and so on.
        Return [On](Function() Main.ListBoxPDFFilesInProject.Items.Cast(Of String)().Select(AddressOf Path.GetFileNameWithoutExtension).ToArray())
    End Function

    ''' <summary>Clicks a listed file and, in Form2, removes it (moveBy Nothing) or moves it.</summary>
    Private Function Edit(ByVal index As Integer, ByVal moveBy As Integer?) As IAsyncResult
        ' Selecting a row opens Form2 before the selection returns, so it is started pending and
        ' the form is driven on the UI thread. When removing, the move count is left at 0.
        Dim Pending = Begin(Sub() Main.ListBoxPDFFilesInProject.SelectedIndex = index)
        Dim Window = CType(Dialog(), Form2)
        [On](Sub()
                 Window.RadioButtonRemovePDFFileFromProject.Checked = Not moveBy.HasValue
                 Window.RadioButtonMoveFileUpOrDown.Checked = moveBy.HasValue
                 Window.NumericUpDown1.Value = moveBy.GetValueOrDefault()
                 Window.ButtonEdit.PerformClick()
             End Sub)
        Return Pending
    End Function

    ''' <summary>Answers the save dialog that a started click opens and returns the closing message.</summary>
    Private Function SaveAs(ByVal pending As IAsyncResult, ByVal fileName As String) As String
        ' The save dialog is answered first, and the closing message is read before the click is
        ' allowed to finish.
        ChooseFiles(fileName, "Save")
        Dim Shown = Message()
        Finish(pending)
        Return Shown
    End Function

    <Fact>
    Public Sub TheListTakesAddedFilesAndForm2RemovesAndMovesThem()
        Dim Pending = Click(Main.ButtonSaveProjectAsNewPDFFile)
        Assert.Equal("No PDF Files Have Been Added To The Project", Message())
        Finish(Pending)

        AddFiles(1, 1, 1, 1)
        Assert.Equal({"A", "B", "C", "D"}, Listed())
        Assert.Equal("PDF File Numbering - 4 File(s) In Project", Text(Main.LabelPDFFileNumbering))

        ' A positive count moves an entry toward the start: D at index 3 moved by 2 lands at index
        ' 1. A negative count moves it toward the end: A at 0 moved by -2 lands at index 2.
        Finish(Edit(3, 2))
        Assert.Equal({"A", "D", "B", "C"}, Listed())
        Finish(Edit(0, -2))
        Assert.Equal({"D", "B", "A", "C"}, Listed())

        ' Index 1 moved up by 2 would land at -1, and index 2 moved down by 2 would land at 4,
        ' past the last index 3. Both moves are refused and the order is left as it was.
        Pending = Edit(1, 2)
        Assert.Equal("ERROR - Attempting to Move Selected PDF File to Position Before Beginning of List", Message())
        Finish(Pending)
        Pending = Edit(2, -2)
        Assert.Equal("ERROR - Attempting to Move Selected PDF File to Position After End of List", Message())
        Finish(Pending)
        Assert.Equal({"D", "B", "A", "C"}, Listed())
        Assert.Equal("6", Text(Main.ComboBoxNumberFieldDigits))

        Finish(Edit(1, Nothing))
        Assert.Equal({"D", "A", "C"}, Listed())
        Assert.Equal("PDF File Numbering - 3 File(s) In Project", Text(Main.LabelPDFFileNumbering))
    End Sub

    <Fact>
    Public Sub SaveCleanCopyMergesTheListedFilesInOrder()
        AddFiles(2, 3)
        Dim Output = Path.Combine(Folder, "clean.pdf")
        ' Two pages and three pages merge into five, in list order, and saving a clean copy leaves
        ' the project list as it was.
        Assert.Equal("5 Pages Stored As A Clean Copy Of Merged PDF Files In " & vbCrLf & Output, SaveAs(Click(Main.SaveCleanCopyOfMergedPDFFilesToolStripMenuItem), Output))
        Dim Pages = Read(Output)
        Assert.Equal({"A1", "A2", "B1", "B2", "B3"}, Pages.Select(Function(p) p.Single(Function(w) w.X = 200).Text))
        Assert.Equal({"A", "B"}, Listed())
    End Sub

    <Fact>
    Public Sub SaveProjectStampsEachPageOnTheSideForItsParity()
        AddFiles(2, 3)
        [On](Sub()
                 ' "0100" is 1.00 inch, which is 72 points. On a 792-point page the stamp's top
                 ' must fall between 20 points above that line and the line itself.
                 Main.MaskedTextBoxInchesFromBottom.Text = "0100"
                 Main.RadioButtonLeftEdgeOdd.Checked = True
                 Main.RadioButtonRightEdgeEven.Checked = True
             End Sub)
        Dim Output = Path.Combine(Folder, "numbered.pdf")
        Assert.Equal("5 Pages Numbered And Stored As Merged PDF File In " & vbCrLf & Output, SaveAs(Click(Main.ButtonSaveProjectAsNewPDFFile), Output))
        Dim Pages = Read(Output)
        Assert.Equal(5, Pages.Count)
        For Number = 1 To 5
            Dim Page = Pages(Number - 1)
            Assert.Contains("Demo " & Number, Line(Page))
            Assert.Contains("evaluation", Line(Page))
            Dim Digit = CStr(Number)
            Dim Stamp = Page.Single(Function(w) w.Text = Digit)
            Assert.InRange(Stamp.Y, 792 - 72 - 20, 792 - 72)
            ' Odd pages are stamped near the left edge and even pages near the right edge of the
            ' 612-point width.
            If Number Mod 2 = 1 Then Assert.InRange(Stamp.X, 0, 100) Else Assert.InRange(Stamp.X, 500, 612)
        Next
        ' Numbering continues from the next page after the last one saved, and saving the numbered
        ' project empties the list.
        Assert.Equal("6", Text(Main.MaskedTextBoxBeginningPageNumber))
        Assert.Empty(Listed())
    End Sub
End Class

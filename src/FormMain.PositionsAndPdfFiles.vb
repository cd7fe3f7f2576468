Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'Locate Vertical & Horizontal Printing Location - TIF/TIFF Files
    Private Sub SetLocationNumbersXY()
        'First, set X & Y for first page
        BeginningPageNumberAsOdd = (BeginningPageNumber And 1) <> 0
        ' And 1 tests the low bit, so negative odd numbers such as -3 also count as odd and use
        ' the Odd radio set.
        If BeginningPageNumberAsOdd Then
            'If a page number is odd - number is printed on left/right half of page
            If RadioButtonLeftEdgeOdd.Checked Then
                'Left Edge of Paper with Alternating Even/Odd Pages
                Drawpoint.X = 0
            ElseIf RadioButtonLeftMarginOdd.Checked Then
                'Left Margin Left of More Space Between Numbering & Paper
                Drawpoint.X = 100 - LeftMargin
                ' The value only falls below 0 when LeftMargin exceeds 100.
                If Drawpoint.X < 0 Then
                    Drawpoint.X = 0
                End If
            ElseIf RadioButtonMidLeftOdd.Checked Then
                'Mid Left Box to Left of Center
                Drawpoint.X = 212.5 - LeftMargin - ((TextWidth * 2) / 3)
            ElseIf RadioButtonCenterOdd.Checked Then
                'Center
                Drawpoint.X = 425 - (TextWidth / 2)
            ElseIf RadioButtonMidRightOdd.Checked Then
                'Mid Right Box to Right of Center
                Drawpoint.X = 637.5 - LeftMargin - ((TextWidth * 2) / 3)
            ElseIf RadioButtonRightMarginOdd.Checked Then
                'Right Margin Left of More Space Between Right Margin & Paper
                Drawpoint.X = 750 - (2 * LeftMargin) - ((TextWidth * 2) / 3)
            ElseIf RadioButtonRightEdgeOdd.Checked Then
                ' Example: with LeftMargin 25 and TextWidth 90, X = 850 - 50 - 90 = 710. Only the
                ' left-margin positions are clamped at 0.
                Drawpoint.X = 850 - (2 * LeftMargin) - TextWidth
            End If
        Else
            'Even Page Number - If a page number is even - number is printed on left/right half of page
            If RadioButtonLeftEdgeEven.Checked Then
                'Left Edge of Paper with Alternating Even/Odd Pages
                Drawpoint.X = 0
            ElseIf RadioButtonLeftMarginEven.Checked Then
                'Left Margin Left of More Space Between Numbering & Paper
                Drawpoint.X = 100 - LeftMargin
                If Drawpoint.X < 0 Then Drawpoint.X = 0
            ElseIf RadioButtonMidLeftEven.Checked Then
                'Mid Left Box to Left of Center
                Drawpoint.X = 212.5 - LeftMargin - ((TextWidth * 2) / 3)
            ElseIf RadioButtonCenterEven.Checked Then
                'Center
                Drawpoint.X = 425 - (TextWidth / 2)
            ElseIf RadioButtonMidRightEven.Checked Then
                'Mid Right Box to Right of Center
                Drawpoint.X = 637.5 - LeftMargin - ((TextWidth * 2) / 3)
            ElseIf RadioButtonRightMarginEven.Checked Then
                'Right Margin Left of More Space Between Right Margin & Paper
                Drawpoint.X = 750 - (2 * LeftMargin) - ((TextWidth * 2) / 3)
            ElseIf RadioButtonRightEdgeEven.Checked Then
                Drawpoint.X = 850 - (2 * LeftMargin) - TextWidth
            End If
        End If

        'Second, set Y for first page
        If RadioButtonPaperSize1.Checked Then
            PaperLength = 1100
        Else
            PaperLength = 1400
        End If

        ' The units are hundredths of an inch: PaperLength 1100 is 11 inches, and the inches entry
        ' is multiplied by 100. Example: with 0.5 inch and a FontHeightPrinter of 30, Y = 1100 -
        ' 50 - 20 - 30 = 1000. An empty or non-numeric inches entry makes CSng throw.
        Drawpoint.Y = PaperLength - (100.0 * CSng(MaskedTextBoxInchesFromBottom.Text)) - 20 - FontHeightPrinter

        'Determine if results fall within boundary. If not, reset value to within boundary(ies)
        'Make sure the text will fit within the top and bottom of the page
        If Drawpoint.Y < (TopMargin) Or Drawpoint.Y < 20 Then
            Drawpoint.Y = 0                     'If negative or less than 20 - location too high on page
        ElseIf Drawpoint.Y > (PaperLength - 1 - (2.0 * TopMargin) - FontHeightPrinter) Then
            Drawpoint.Y = (PaperLength - 1 - (2.0 * TopMargin) - FontHeightPrinter)   'If too long, stop at bottom margin
        End If
    End Sub
    ''' <summary>
    ''' This routine is driven by the letter's parity instead of the page number's. Its Center,
    ''' Right Margin and Right Edge formulas differ from SetLocationNumbersXY: Center subtracts 2 *
    ''' LeftMargin and two-thirds of the width, while the right positions subtract LeftMargin once.
    ''' </summary>
    Private Sub SetLocationLettersXY()
        'First, set X & Y for first page
        BeginningPageLetterAsIntegerAsOdd = (BeginningPageLetterAsInteger And 1) <> 0
        If BeginningPageLetterAsIntegerAsOdd Then
            'If a page number is odd - number is printed on left/right half of page
            If RadioButtonLeftEdgeOdd.Checked Then
                'Left Edge of Paper with Alternating Even/Odd Pages
                Drawpoint.X = 0
            ElseIf RadioButtonLeftMarginOdd.Checked Then
                'Left Margin Left of More Space Between Numbering & Paper
                Drawpoint.X = 100 - LeftMargin
                If Drawpoint.X < 0 Then
                    Drawpoint.X = 0
                End If
            ElseIf RadioButtonMidLeftOdd.Checked Then
                'Mid Left Box to Left of Center
                Drawpoint.X = 212.5 - LeftMargin - ((TextWidth * 2) / 3)
            ElseIf RadioButtonCenterOdd.Checked Then
                'Center
                Drawpoint.X = 425 - (2 * LeftMargin) - ((TextWidth * 2) / 3)
            ElseIf RadioButtonMidRightOdd.Checked Then
                'Mid Right Box to Right of Center
                Drawpoint.X = 637.5 - LeftMargin - ((TextWidth * 2) / 3)
            ElseIf RadioButtonRightMarginOdd.Checked Then
                'Right Margin Left of More Space Between Right Margin & Paper
                Drawpoint.X = 750 - LeftMargin - ((TextWidth * 2) / 3)
            ElseIf RadioButtonRightEdgeOdd.Checked Then
                ' Example: with LeftMargin 25 and TextWidth 90, X = 850 - 25 - 90 = 735.
                Drawpoint.X = 850 - LeftMargin - TextWidth
            End If
        Else
            'Even Page Number - If a page number is even - number is printed on left/right half of page
            If RadioButtonLeftEdgeEven.Checked Then
                'Left Edge of Paper with Alternating Even/Odd Pages
                Drawpoint.X = 0
            ElseIf RadioButtonLeftMarginEven.Checked Then
                'Left Margin Left of More Space Between Numbering & Paper
                Drawpoint.X = 100 - LeftMargin
                If Drawpoint.X < 0 Then Drawpoint.X = 0
            ElseIf RadioButtonMidLeftEven.Checked Then
                'Mid Left Box to Left of Center
                Drawpoint.X = 212.5 - LeftMargin - ((TextWidth * 2) / 3)
            ElseIf RadioButtonCenterEven.Checked Then
                'Center
                Drawpoint.X = 425 - (2 * LeftMargin) - ((TextWidth * 2) / 3)
            ElseIf RadioButtonMidRightEven.Checked Then
                'Mid Right Box to Right of Center
                Drawpoint.X = 637.5 - LeftMargin - ((TextWidth * 2) / 3)
            ElseIf RadioButtonRightMarginEven.Checked Then
                'Right Margin Left of More Space Between Right Margin & Paper
                Drawpoint.X = 750 - LeftMargin - ((TextWidth * 2) / 3)
            ElseIf RadioButtonRightEdgeEven.Checked Then
                Drawpoint.X = 850 - LeftMargin - TextWidth
            End If
        End If

        'Second, set Y for first page
        If RadioButtonPaperSize1.Checked Then
            PaperLength = 1100
        Else
            PaperLength = 1400
        End If

        Drawpoint.Y = PaperLength - (100.0 * CSng(MaskedTextBoxInchesFromBottom.Text)) - 20 - FontHeightPrinter

        'Determine if results fall within boundary. If not, reset value to within boundary(ies)
        'Make sure the text will fit within the top and bottom of the page
        If Drawpoint.Y < (TopMargin) Or Drawpoint.Y < 20 Then
            Drawpoint.Y = 0                     'If negative or less than 20 - location too high on page
        ElseIf Drawpoint.Y > (PaperLength - 1 - (2.0 * TopMargin) - FontHeightPrinter) Then
            Drawpoint.Y = (PaperLength - 1 - (2.0 * TopMargin) - FontHeightPrinter)   'If too long, stop at bottom margin
        End If
    End Sub

    'Locate Vertical & Horizontal Printing Location - PDF Files
    Private Sub SetLocationXYForPDFOddPages()

        'What radiobutton has been selected on form?
        If RadioButtonLeftEdgeOdd.Checked Then
            'Left Edge of Paper with Alternating Even/Odd Pages
            HorizontalOffset = 0 + LeftPageBoundary
        ElseIf RadioButtonLeftMarginOdd.Checked Then
            'Left Margin Left of More Space Between Numbering & Paper
            HorizontalOffset = 72 - LeftPageBoundary
            ' This only goes negative when LeftPageBoundary exceeds 72. The Left Edge position
            ' adds the boundary, while the other positions subtract it.
            If HorizontalOffset < 0 Then
                'Reset location within limits of boundry(ies)
                HorizontalOffset = 0
            End If
        ElseIf RadioButtonMidLeftOdd.Checked Then
            'Mid Left Box to Left of Center
            HorizontalOffset = 162 - LeftPageBoundary - ((TextWidthPDF * 2) / 3)
        ElseIf RadioButtonCenterOdd.Checked Then
            'Center
            HorizontalOffset = (324 - (2 * LeftPageBoundary)) - (TextWidthPDF / 2)
        ElseIf RadioButtonMidRightOdd.Checked Then
            'Mid Right Box to Right of Center
            HorizontalOffset = 486 - LeftPageBoundary - ((TextWidthPDF * 2) / 3)
        ElseIf RadioButtonRightMarginOdd.Checked Then
            'Right Margin Left of More Space Between Right Margin & Paper
            HorizontalOffset = 540 - LeftPageBoundary - ((TextWidthPDF * 2) / 3)
        ElseIf RadioButtonRightEdgeOdd.Checked Then
            ' The offsets are in units of 72 per inch, so 612 corresponds to the 850 hundredths
            ' width. Example: with LeftPageBoundary 0 and TextWidthPDF 65, the offset is 612 - 65
            ' = 547.
            HorizontalOffset = 612 - LeftPageBoundary - TextWidthPDF
        End If

        ' The factor of 100 cancels out, leaving inches times 72. Example: 0.5 inch gives 36. The
        ' value is not subtracted from the page height.
        VerticalOffset = (100 * CSng(MaskedTextBoxInchesFromBottom.Text)) * 72 / 100
    End Sub
    ''' <summary>
    ''' This mirrors SetLocationXYForPDFOddPages using the Even radio buttons.
    ''' </summary>
    Private Sub SetLocationXYForPDFEvenPages()

        'What radiobutton has been selected on form?
        If RadioButtonLeftEdgeEven.Checked Then
            'Left Edge of Paper with Alternating Even/Odd Pages
            HorizontalOffset = 0 + LeftPageBoundary
        ElseIf RadioButtonLeftMarginEven.Checked Then
            'Left Margin Left of More Space Between Numbering & Paper
            HorizontalOffset = 72 - LeftPageBoundary
            If HorizontalOffset < 0 Then
                'Reset location within limits of boundry(ies)
                HorizontalOffset = 0
            End If
        ElseIf RadioButtonMidLeftEven.Checked Then
            'Mid Left Box to Left of Center
            HorizontalOffset = 162 - LeftPageBoundary - ((TextWidthPDF * 2) / 3)
        ElseIf RadioButtonCenterEven.Checked Then
            'Center
            HorizontalOffset = (324 - (2 * LeftPageBoundary)) - (TextWidthPDF / 2)
        ElseIf RadioButtonMidRightEven.Checked Then
            'Mid Right Box to Right of Center
            HorizontalOffset = 486 - LeftPageBoundary - ((TextWidthPDF * 2) / 3)
        ElseIf RadioButtonRightMarginEven.Checked Then
            'Right Margin Left of More Space Between Right Margin & Paper
            HorizontalOffset = 540 - LeftPageBoundary - ((TextWidthPDF * 2) / 3)
        ElseIf RadioButtonRightEdgeEven.Checked Then
            HorizontalOffset = 612 - LeftPageBoundary - TextWidthPDF
        End If

        VerticalOffset = (100 * CSng(MaskedTextBoxInchesFromBottom.Text)) * 72 / 100
    End Sub

    'Add PDF Button Clicked
    Private Sub ButtonAddPDFFileToProject_Click(sender As Object, e As EventArgs) Handles ButtonAddPDFFileToProject.Click
        If ListBoxPDFFilesInProject.Items.Count = 0 Then
            'If no files selected previously, clear list
            ListBoxPDFFilesInProject.Items.Clear()
        End If
        'Show user a file open file dialog
        OpenFileDialog1.Title = "Add PDF File to Project"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "pdf files (*.pdf)|*.pdf|All files (*.*)|*.*"
        ' Every selected name is appended in dialog order. Duplicates are not checked, so a file
        ' added twice is merged twice.
        If OpenFileDialog1.ShowDialog() <> DialogResult.Cancel Then
            'Allow user to select multiple pdf input files may be selected
            For Each VariableFilename As String In OpenFileDialog1.FileNames
                ListBoxPDFFilesInProject.Items.Add(VariableFilename)
            Next VariableFilename
        End If

        If ListBoxPDFFilesInProject.Items.Count = 0 Then
            LabelPDFFileNumbering.Text = "PDF File Numbering - No Files In Project"
        Else
            LabelPDFFileNumbering.Text = "PDF File Numbering - " & CStr(ListBoxPDFFilesInProject.Items.Count) & " File(s) In Project"
        End If
    End Sub

    'Listbox Selection Changed
    Private Sub ListBoxPDFFilesInProject_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxPDFFilesInProject.SelectedIndexChanged
        ' The Number Digits combo box doubles as the move amount for Form2's move choice. Positive
        ' moves up, negative moves down, and zero does nothing. Its text is converted to Integer
        ' and written back at the end, so a non-numeric entry throws here. An entry like "05"
        ' comes back as "5".
        Dim SavedNumberFieldDigits As Integer       'Holder for Number Digits Value
        Dim ShiftPositionValue As Integer           'Places to move, as Form2 put it in the Number Digits box
        Dim ItemSelected As Integer                 'Item Selected Index Value - Copy of Value
        Dim IndexBase As Integer                    'Index Value of Item Selected for Altering

        'Has a listbox item been selected?
        If (ListBoxPDFFilesInProject.SelectedIndex) > -1 Then
            'Yes - poll user for delete/move up/move down/cancel feature
            SavedNumberFieldDigits = ComboBoxNumberFieldDigits.Text
            'Call to Form to poll user for deletion, move up, move down
            Form2.ShowDialog()
            'Delete Selected Item?
            If Form2.DialogResult = DialogResult.Yes Then
                'User decides to delete item from list
                ListBoxPDFFilesInProject.Items.RemoveAt(ListBoxPDFFilesInProject.SelectedIndex)
                'Either reset add button title bar to "No Files to Numberate" or reduce file count by 1
                If ListBoxPDFFilesInProject.Items.Count = 0 Then
                    ListBoxPDFFilesInProject.Items.Clear()
                    LabelPDFFileNumbering.Text = "PDF File Numbering - No Files In Project"
                Else
                    LabelPDFFileNumbering.Text = "PDF File Numbering - " & CStr(ListBoxPDFFilesInProject.Items.Count) & " File(s) In Project"
                End If
            End If
            'Move Selected Item Up?
            If Form2.DialogResult = DialogResult.No Then
                'User decides to move item up list
                ShiftPositionValue = ComboBoxNumberFieldDigits.Text         'Store the shift value keyed in Form2
                ' IndexBase stays at the original position while ItemSelected counts the steps.
                ' Each step inserts a copy of the moving item one slot higher and removes the
                ' original, so the item rises one place per step. Example: with A,B,C,D and D
                ' selected (index 3), keying 2 gives A,B,D,C and then A,D,B,C.
                IndexBase = ListBoxPDFFilesInProject.SelectedIndex          'Store Indexbase
                ItemSelected = ListBoxPDFFilesInProject.SelectedIndex       'Make a copy of Items[] index for a cycle variable
                'Is item moved up/moved down > 0?
                If ShiftPositionValue > 0 Then     'item moved up
                    'Yes
                    'Make Sure ((index of selected item)-(Value User put in for Numberdigit value for move up))>=0
                    '1. If item index = 2 and moveup value of 2 or less is keyed - underflow - will attempt to place item index -1 or less which is invalid
                    '2. If item index = 2 and the moveup value 1 is keyed - item will be placed before item #1 which is a valid operation
                    If (ListBoxPDFFilesInProject.SelectedIndex + 1 - ShiftPositionValue) <= 0 Then
                        ' This is reached when the amount keyed is greater than the selected
                        ' index, and the list is left unchanged. Example: index 3 allows moves up
                        ' of 1 to 3, while 4 gives 3 + 1 - 4 = 0 and lands here.
                        MessageBox.Show("ERROR - Attempting to Move Selected PDF File to Position Before Beginning of List", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    Else 'Move it around
                        'Move up number of lines keyed in
                        For ItemSelected = 1 To ShiftPositionValue Step 1
                            'Make a copy of the item above the base index item, insert it below base index item, remove the original
                            'The overall index value of the moved item remains the same while the index value of the item it is moved in front of is -1
                            '       ... Base Item Index 1 in list with "Index Base = 3" will never move up in list more than 2 items
                            '       ... Move base item with index of 1 up one or more in list based on index base value and "ItemSelected"
                            ListBoxPDFFilesInProject.Items.Insert(IndexBase - ItemSelected, ListBoxPDFFilesInProject.Items(IndexBase - ItemSelected + 1))
                            ' After the insert the original has shifted to two slots below the
                            ' copy's position, which is why +2 is used here.
                            ListBoxPDFFilesInProject.Items.RemoveAt(IndexBase - ItemSelected + 2)
                        Next ItemSelected
                    End If
                ElseIf ShiftPositionValue < 0 Then 'item moved down
                    'Make Sure ((index of selected item)-(Value User put in for Numberdigit value for move down))>Items.Count
                    '1. If item index = Items.Count-1 (for index starting at 0) and moveup value of 2 or more is keyed - overflow - will attempt to place item index Items.Count++ or higher which is invalid
                    '2. If item index = Items.Count-2 and the movedown value 2 or less is keyed - item will be placed before item #1 which is a valid operation
                    If (ListBoxPDFFilesInProject.SelectedIndex + 1 - ShiftPositionValue) > ListBoxPDFFilesInProject.Items.Count Then
                        ' A negative amount makes 1 - ShiftPositionValue a forward distance.
                        ' Example: with 4 items and index 0, keying -3 gives 0 + 1 + 3 = 4, which
                        ' is allowed and ends at index 3. Keying -4 gives 5 and lands here,
                        ' leaving the list unchanged.
                        MessageBox.Show("ERROR - Attempting to Move Selected PDF File to Position After End of List", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    Else 'Move it around
                        'Move down the list the number of lines keyed in
                        For ItemSelected = 1 To -ShiftPositionValue Step 1
                            'Make a copy of the item below the base index item, insert it above base index item, remove the original
                            'The overall index value of the moved item remains the same while the index value of the item it is moved in front of is -1
                            ListBoxPDFFilesInProject.Items.Insert(IndexBase + ItemSelected + 1, ListBoxPDFFilesInProject.Items(IndexBase + ItemSelected - 1))
                            ' The copy goes in after the next item, so nothing before the original
                            ' moves and it is still at IndexBase + ItemSelected - 1. Example: with
                            ' A,B,C,D, A selected and -2 keyed, the list becomes B,A,C,D and then
                            ' B,C,A,D.
                            ListBoxPDFFilesInProject.Items.RemoveAt(IndexBase + ItemSelected - 1)
                        Next ItemSelected
                    End If
                End If

            End If
            ComboBoxNumberFieldDigits.Text = SavedNumberFieldDigits
        End If
        ' Clearing the selection raises SelectedIndexChanged again, and the -1 guard makes that
        ' nested call do nothing. Because the list is left unselected, clicking the same file
        ' again raises the event and reopens Form2.
        ListBoxPDFFilesInProject.SelectedIndex = -1
    End Sub

    'Save Clean Copy of Merged PDF Files
    Private Sub SaveCleanCopyOfMergedPDFFilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveCleanCopyOfMergedPDFFilesToolStripMenuItem.Click
        Dim PDFDestFileName As String
        Dim PDFSourceFileName As String
        Dim PDFNextSourceFileName As String
        ' Both save handlers use this same fixed path, and nothing here creates the folder. It has
        ' to exist before a merge of two or more files, since the single-file branch never touches
        ' it.
        Dim PDFTempFileName As String = "C:\ezbtemp\ezbtempfile.pdf"
        Dim VarLoop As Integer
        If ListBoxPDFFilesInProject.Items.Count <= 0 Then
            'No files have been selected
            MessageBox.Show("No PDF Files Have Been Added To The Project")
        Else
            'At least one file has been selected
            BottomPageBoundary = 0      'No Longer Needed
            LeftPageBoundary = 0        'No Longer Needed
            'Poll user for output file name
            'Show user a file save file dialog
            SaveFileDialog1.Title = "Save New PDF File"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.Filter = "pdf files (*.pdf)|*.pdf|All files (*.*)|*.*"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                'User has selected an output file
                Dim PDFDestinationStream As EO.Pdf.PdfDocument
                'Setup progress bar
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = ListBoxPDFFilesInProject.Items.Count + 1
                ProgressBar1.Value = 0
                ProgressBar1.Visible = True
                ProgressBar1.PerformStep()
                If ListBoxPDFFilesInProject.Items.Count = 1 Then
                    'Only One Scanned Sheet in Project
                    ProgressBar1.PerformStep()
                    Dim PDFSourceStream As EO.Pdf.PdfDocument
                    PDFSourceFileName = CStr(ListBoxPDFFilesInProject.Items(0))
                    PDFSourceStream = New EO.Pdf.PdfDocument(PDFSourceFileName)
                    PDFDestinationStream = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFSourceStream})
                Else
                    'Multiple Scanned Sheets in Project - Start With the First, Then Add Each Following File
                    ProgressBar1.PerformStep()
                    Dim PDFSourceStream As EO.Pdf.PdfDocument
                    PDFSourceFileName = CStr(ListBoxPDFFilesInProject.Items(0))
                    PDFSourceStream = New EO.Pdf.PdfDocument(PDFSourceFileName)
                    PDFDestinationStream = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFSourceStream})
                    ' With several files, the running result is saved to the temp file and
                    ' reopened each round to merge with the next file. Example with three files:
                    ' round 2 writes file1+file2, and round 3 merges that with file3 and keeps the
                    ' result in memory.
                    PDFDestinationStream.Save(PDFTempFileName)
                    For VarLoop = 2 To ListBoxPDFFilesInProject.Items.Count
                        'Have Pre-Convertion Open for Source And Post-Convertion Open for Dest, Read into PDF
                        'Close both after merger into Dest
                        ProgressBar1.PerformStep()
                        PDFDestFileName = PDFTempFileName
                        ' List indices are zero-based, so round VarLoop takes item VarLoop - 1,
                        ' and round 2 adds the second file.
                        PDFNextSourceFileName = CStr(ListBoxPDFFilesInProject.Items(VarLoop - 1))
                        Dim PDFNextSourceStream As EO.Pdf.PdfDocument
                        Dim PDFDestStream As EO.Pdf.PdfDocument
                        PDFDestStream = New EO.Pdf.PdfDocument(PDFDestFileName)
                        PDFNextSourceStream = New EO.Pdf.PdfDocument(PDFNextSourceFileName)
                        PDFDestinationStream = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFDestStream, PDFNextSourceStream})
                        ' The final round is not written to the temp file, because its result goes
                        ' straight to the chosen output file.
                        If VarLoop < ListBoxPDFFilesInProject.Items.Count Then
                            PDFDestinationStream.Save(PDFTempFileName)
                        End If
                    Next VarLoop
                    'Remove Temp File
                    My.Computer.FileSystem.DeleteFile(PDFTempFileName)
                End If
                ' The page count is kept for the closing message.
                TotalPagesInPDFFile = PDFDestinationStream.Pages.Count
                Dim OutputFileName = SaveFileDialog1.FileName
                PDFDestinationStream.Save(OutputFileName)
                'Reset Progress Bar Value
                ProgressBar1.Value = 0
                ProgressBar1.Visible = False
                'Show Message Box Holding Total Page Conversion
                MessageBox.Show(CStr(TotalPagesInPDFFile) & " Pages Stored As A Clean Copy Of Merged PDF Files In " & vbCrLf & OutputFileName)
            End If
        End If

    End Sub

    'Save Project as New PDF File
    Private Sub ButtonSaveProjectAsNewPDFFile_Click(sender As Object, e As EventArgs) Handles ButtonSaveProjectAsNewPDFFile.Click
        Dim PDFDestFileName As String
        Dim PDFSourceFileName As String
        Dim PDFNextSourceFileName As String
        Dim PDFTempFileName As String = "C:\ezbtemp\ezbtempfile.pdf"
        Dim VarLoop As Integer

        'Make sure entries on form are in acceptable numbering ranges
        ContinueFlag = True
        'Before Continuing, Test for "Reasonable" Page Number Entries on Form - Must be Integers
        Try
            ' Assigning the text to an Integer throws on an empty or non-numeric entry, and the
            ' Catch turns that into the error message and exit.
            BeginningPageNumber = MaskedTextBoxBeginningPageNumber.Text
        Catch ex As Exception
            'If ERROR - Inform User and Exit Sub
            MessageBox.Show("ERROR - Invalid Data - Beginning Page Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ContinueFlag = False
        End Try
        'If Bad Data Is Found, Must Exit Function
        If Not ContinueFlag Then Exit Sub

        If ListBoxPDFFilesInProject.Items.Count <= 0 Then
            'No files have been selected
            MessageBox.Show("No PDF Files Have Been Added To The Project")
        Else
            'At least one file has been selected
            BottomPageBoundary = 0      'No Longer Needed
            ' With LeftPageBoundary at zero the PDF position formulas reduce to their constants.
            ' Example: the right-edge offset becomes 612 - TextWidthPDF.
            LeftPageBoundary = 0        'No Longer Needed
            'Poll user for output file name
            'Show user a file save file dialog
            SaveFileDialog1.Title = "Save New PDF File"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.Filter = "pdf files (*.pdf)|*.pdf|All files (*.*)|*.*"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                'User has selected an output file

                'Setup progress bar
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = ListBoxPDFFilesInProject.Items.Count + 1
                ProgressBar1.Value = 0
                ProgressBar1.Visible = True
                ProgressBar1.PerformStep()
                'Initialize and merge the files selected by user
                Dim PDFDestinationStream As EO.Pdf.PdfDocument
                If ListBoxPDFFilesInProject.Items.Count = 1 Then
                    'Only One Scanned Sheet in Project
                    ProgressBar1.PerformStep()
                    Dim PDFSourceStream As EO.Pdf.PdfDocument
                    PDFSourceFileName = CStr(ListBoxPDFFilesInProject.Items(0))
                    PDFSourceStream = New EO.Pdf.PdfDocument(PDFSourceFileName)
                    PDFDestinationStream = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFSourceStream})
                Else
                    'Multiple Scanned Sheets in Project - Start With the First, Then Add Each Following File
                    ProgressBar1.PerformStep()
                    Dim PDFSourceStream As EO.Pdf.PdfDocument
                    PDFSourceFileName = CStr(ListBoxPDFFilesInProject.Items(0))
                    PDFSourceStream = New EO.Pdf.PdfDocument(PDFSourceFileName)
                    PDFDestinationStream = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFSourceStream})
                    ' This is the same temp-file chain as the clean-copy save: each round reopens
                    ' the previous result and merges it with list item VarLoop - 1.
                    PDFDestinationStream.Save(PDFTempFileName)
                    For VarLoop = 2 To ListBoxPDFFilesInProject.Items.Count
                        'Have Pre-Convertion Open for Source And Post-Convertion Open for Dest, Read into PDF
                        'Close both after merger into Dest
                        ProgressBar1.PerformStep()
                        PDFDestFileName = PDFTempFileName
                        PDFNextSourceFileName = CStr(ListBoxPDFFilesInProject.Items(VarLoop - 1))
                        Dim PDFNextSourceStream As EO.Pdf.PdfDocument
                        Dim PDFDestStream As EO.Pdf.PdfDocument
                        PDFDestStream = New EO.Pdf.PdfDocument(PDFDestFileName)
                        PDFNextSourceStream = New EO.Pdf.PdfDocument(PDFNextSourceFileName)
                        PDFDestinationStream = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFDestStream, PDFNextSourceStream})
                        If VarLoop < ListBoxPDFFilesInProject.Items.Count Then
                            PDFDestinationStream.Save(PDFTempFileName)
                        End If
                    Next VarLoop
                    'Remove Temp File
                    My.Computer.FileSystem.DeleteFile(PDFTempFileName)
                End If
                'Merge of files is now complete
                TotalPagesInPDFFile = PDFDestinationStream.Pages.Count
                ProgressBar1.Minimum = 0
                ProgressBar1.Value = 0
                ' The bar is rescaled from the file count to the page count for the numbering
                ' pass.
                ProgressBar1.Maximum = TotalPagesInPDFFile + 1

                'Cycle thru pages of the merged PDF file and numberate each page
                For VarLoop = 1 To TotalPagesInPDFFile
                    ' Call to function SetOutputString to create the NumberingString
                    ' The number of digits that the incremented page number is expressed as is determined by the "Number of Digits" value selected for this filename
                    SetOutputString()
                    ProgressBar1.PerformStep()
                    TextSizePDF = TextRenderer.MeasureText(OutputString, Drawfont)
                    ' MeasureText sizes are scaled by 72/100 into the same units as the PDF
                    ' offsets, and the result is rounded into an Integer. Example: a measured
                    ' width of 90 gives 64.8, stored as 65.
                    TextWidthPDF = TextSizePDF.Width * 72 / 100
                    TextHeightPDF = TextSizePDF.Height * 72 / 100
                    'First determine which side of the page the writing is to be placed
                    BeginningPageNumberAsOdd = (BeginningPageNumber And 1) <> 0
                    If BeginningPageNumberAsOdd Then
                        SetLocationXYForPDFOddPages()
                    Else
                        SetLocationXYForPDFEvenPages()
                    End If
                    ProgressBar1.PerformStep()
                    ' Pages are indexed from zero while VarLoop starts at 1.
                    Dim SinglePage As EO.Pdf.PdfPage = PDFDestinationStream.Pages(VarLoop - 1)
                    Dim Layer As New EO.Pdf.Contents.PdfTextLayer
                    Layer.Font = New EO.Pdf.Drawing.PdfFont(Drawfont)
                    Layer.NonStrokingColor = Drawbrushcolor
                    Dim textContent As New EO.Pdf.Contents.PdfTextContent(OutputString)
                    textContent.PositionMode = EO.Pdf.Contents.PdfTextPositionMode.Normal
                    textContent.Offset = New EO.Pdf.Drawing.PdfPoint(HorizontalOffset, VerticalOffset)
                    Layer.Contents.Add(textContent)
                    SinglePage.Contents.Add(Layer)
                    ' After the loop both text boxes hold the number after the last page stamped.
                    ' Example: starting at 1 with 10 pages, both show 11, so a further run
                    ' continues from there.
                    BeginningPageNumber = BeginningPageNumber + 1
                    MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumber
                    MaskedTextBoxEndingPageNumber.Text = BeginningPageNumber
                Next VarLoop
                'Now save the numbered pages to the output file
                ProgressBar1.Value = ProgressBar1.Maximum
                Dim OutputFileName = SaveFileDialog1.FileName
                PDFDestinationStream.Save(OutputFileName)
                'Clear the List Box
                ListBoxPDFFilesInProject.Items.Clear()
                ProgressBar1.Value = ProgressBar1.Minimum
                ProgressBar1.Visible = False
                'Show Message Box Holding Total Page Conversion
                MessageBox.Show(CStr(TotalPagesInPDFFile) & " Pages Numbered And Stored As Merged PDF File In " & vbCrLf & OutputFileName)
            End If
        End If

    End Sub

End Class

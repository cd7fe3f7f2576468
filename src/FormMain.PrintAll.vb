' Prints Bates-style stamps when the Print All button is clicked, either as one number or letter
' per printed page or onto sheets of labels. The click handler checks the beginning and ending
' fields and chooses numeric or letter mode. It then chooses one of four label layouts or the
' single-stamp layout, and hands a matching PrintDocument to PrintDialog1. Form-level fields carry
' the state between them: the click handler sets counters, direction, label geometry and
' Drawpoint. The PrintPage handlers read those fields, draw, advance the counter and write the new
' values back into the text boxes, so geometry and row/column must be assigned before Print is
' called.
Imports System.Drawing.Printing

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    '
    'FOR LABEL PRINTING ONLY =================================
    '========================================================
    'FOR ERROR CONTROL ONLY ==================================
    '========================================================

    Private Sub ButtonPrintAll_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPrintAll.Click

        ' These flags are not locals, so each click resets them; otherwise they would keep the
        ' previous click's outcome.
        ContinueFlag = True
        ValidBeginningNumberFlag = True
        ValidBeginningLetterFlag = True
        ValidEndingLetterFlag = True
        Try
            ' CInt succeeds only for numeric text such as "120"; anything else, including an empty
            ' box, lands in the Catch.
            BeginningPageNumber = CInt(MaskedTextBoxBeginningPageNumber.Text)
        Catch ex As Exception
            ValidBeginningNumberFlag = False  'Not a number
        End Try
        Try
            ' Asc reads only the first character, so "120" gives 49 and "B12" gives 66, while an
            ' empty box throws and is caught. A plain number therefore fails the letter range
            ' check, and "B12" is treated as the letter B.
            BeginningPageLetterAsInteger = Asc(MaskedTextBoxBeginningPageNumber.Text)
        Catch ex As Exception
            ValidBeginningLetterFlag = False 'Not a letter
        End Try
        If ValidBeginningLetterFlag = True Then
            ' Only codes 65–90 and 97–122 keep the flag set; digits, spaces, punctuation and other
            ' codes clear it.
            Select Case BeginningPageLetterAsInteger
                Case 65 To 90 'A to Z in ASCII code
                    ValidBeginningLetterFlag = True
                Case 97 To 122  'a to z in ASCII code
                    ValidBeginningLetterFlag = True
                Case Else
                    ValidBeginningLetterFlag = False
            End Select
        End If

        ' The number test is checked first: when the beginning field parses as a number the
        ' numeric branch runs, and the letter branch at the final Else is reached only when the
        ' parse failed and the first character is a letter.
        If ValidBeginningNumberFlag = False And ValidBeginningLetterFlag = False Then
            MessageBox.Show("ERROR - Invalid Data - Beginning Page Number/Letter", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        ElseIf ValidBeginningNumberFlag = True Then
            Try
                ' The ending field must also parse as a number; a failure shows the error and
                ' clears ContinueFlag so nothing prints.
                EndingPageNumber = CInt(MaskedTextBoxEndingPageNumber.Text)
            Catch ex As Exception
                MessageBox.Show("ERROR - Invalid Data - Ending Page Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                ContinueFlag = False
            End Try
            If ContinueFlag = True Then
                ' Direction is set only when the numbers differ; when they are equal
                ' IncreaseNumberFlag keeps the value it had from an earlier click, and the
                ' single-page branch uses it to choose whether to step up or down.
                If EndingPageNumber > BeginningPageNumber Then
                    IncreaseNumberFlag = True
                ElseIf EndingPageNumber < BeginningPageNumber Then
                    IncreaseNumberFlag = False
                End If
                ' Four radio buttons select label sheets (small or large, numbered across or
                ' down); with none checked, the final Else prints one stamp per page.
                If RadioButtonLabels1.Checked = True Then
                    'FOR SMALL LABELS NUMBERED ACROSS, BEGINNING NUMBER MUST BE 1-80 ============================================
                    'CHECK FOR VALID STARTING LABEL NUMBER
                    InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                    ' The dialog is modal; only OK leads to printing, and in every case the
                    ' restore steps after End If still run.
                    FormSmallLabelsNumberedAcross.ShowDialog()
                    If FormSmallLabelsNumberedAcross.DialogResult = DialogResult.OK Then
                        'SET PRINTER PARAMETERS
                        LabelsPerPage = 80
                        ' Small-label geometry: 80 labels in 4 columns, each 175 by 50 units with
                        ' 25 units between columns. Label drawing code such as PrintDocument3's
                        ' handler positions text from these fields.
                        LabelHeightInPixels = 50
                        LabelWidthInPixels = 175
                        LabelColumns = 4
                        LabelsSpaceBetween = 25
                        'CALCULATE BEGIN ROW AND COLUMN FROM NUMBER OF LABELS
                        TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                        TempString2 = Trim(TempString)
                        ' The starting label number is read from the first two characters of
                        ' MaskedTextBoxInchesFromBottom, which is why that box's text was saved
                        ' before the dialog and is put back afterwards. For example "7 " trims to
                        ' 7 and "23" gives 23.
                        LabelNumber = CInt(TempString2)
                        'Most important formulae on this page - use to indexing your laser page
                        LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)
                        ' Numbering across fills a row before moving down. For label 7 with 4
                        ' columns: row = 1 + 6 \ 4 = 2 and column = 7 − 1×4 = 3.
                        LabelColumnNumber = LabelNumber - ((LabelRowNumber - 1) * LabelColumns)
                        ' Numeric printing on across layouts goes through PrintDocument4.
                        PrintDialog1.Document = PrintDocument4
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            PrintDocument4.Print()
                        End If
                    End If
                    ' Puts back the text the box held before the dialog, and copies LabelNumber
                    ' into the dialog's own box so it shows that value next time. Str adds a
                    ' leading space before non-negative numbers, hence the Trim.
                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormSmallLabelsNumberedAcross.MaskedTextBox1.Text = Trim(TempString)
                ElseIf RadioButtonLabels2.Checked = True Then
                    'FOR SMALL LABELS NUMBERED DOWN, BEGINNING NUMBER MUST BE 1-80 ==============================================================
                    'CHECK FOR VALID STARTING LABEL NUMBER
                    InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                    FormSmallLabelsNumberedDown.ShowDialog()
                    If FormSmallLabelsNumberedDown.DialogResult = DialogResult.OK Then
                        'SET PRINTER PARAMETERS
                        LabelsPerPage = 80
                        LabelHeightInPixels = 50
                        LabelWidthInPixels = 175
                        LabelColumns = 4
                        ' Numbered-down layouts also need LabelRows, because the column is found
                        ' by dividing by the row count rather than the column count.
                        LabelRows = 20
                        LabelsSpaceBetween = 25
                        'CALCULATE BEGIN ROW AND COLUMN FROM NUMBER OF LABELS
                        TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                        TempString2 = Trim(TempString)
                        LabelNumber = CInt(TempString2)
                        'Most important formulae on this page - use to indexing your laser page
                        LabelColumnNumber = 1 + ((LabelNumber - 1) \ LabelRows)
                        ' Numbering down fills a column first. For label 25 with 20 rows: column =
                        ' 1 + 24 \ 20 = 2 and row = 25 − 1×20 = 5.
                        LabelRowNumber = LabelNumber - ((LabelColumnNumber - 1) * LabelRows)
                        ' In numeric mode, numbered-down sheets use PrintDocument10 for both small
                        ' and large labels.
                        PrintDialog1.Document = PrintDocument10
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            PrintDocument10.Print()
                        End If
                    End If
                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormSmallLabelsNumberedDown.MaskedTextBox1.Text = Trim(TempString)
                ElseIf RadioButtonLabels3.Checked = True Then
                    'FOR LARGE LABELS NUMBERED ACROSS, BEGINNING NUMBER MUST BE 1-30 =============================================================
                    'CHECK FOR VALID STARTING LABEL NUMBER
                    InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                    FormLargeLabelsNumberedAcross.ShowDialog()
                    If FormLargeLabelsNumberedAcross.DialogResult = DialogResult.OK Then
                        'SET PRINTER PARAMETERS
                        LabelsPerPage = 30
                        ' Large-label geometry: 30 labels in 3 columns, 265 by 100 units each, 10
                        ' units apart.
                        LabelHeightInPixels = 100
                        LabelWidthInPixels = 265
                        LabelColumns = 3
                        LabelsSpaceBetween = 10
                        'CALCULATE BEGIN ROW AND COLUMN FROM NUMBER OF LABELS
                        TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                        TempString2 = Trim(TempString)
                        LabelNumber = CInt(TempString2)
                        'Most important formulae on this page - use to indexing your laser page
                        LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)
                        ' Same across formula with 3 columns. Label 30 gives row 1 + 29 \ 3 = 10
                        ' and column 30 − 9×3 = 3, the bottom-right label.
                        LabelColumnNumber = LabelNumber - ((LabelRowNumber - 1) * LabelColumns)
                        ' Large across labels share PrintDocument4 with small across labels; only
                        ' the geometry fields differ.
                        PrintDialog1.Document = PrintDocument4
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            PrintDocument4.Print()
                        End If
                    End If

                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormLargeLabelsNumberedAcross.MaskedTextBox1.Text = Trim(TempString)
                ElseIf RadioButtonLabels4.Checked = True Then
                    'FOR LARGE LABELS NUMBERED DOWN, BEGINNING NUMBER MUST BE 1-30 ============================================================
                    'CHECK FOR VALID STARTING LABEL NUMBER
                    InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                    FormLargeLabelsNumberedDown.ShowDialog()
                    If FormLargeLabelsNumberedDown.DialogResult = DialogResult.OK Then
                        'SET PRINTER PARAMETERS
                        LabelsPerPage = 30
                        LabelHeightInPixels = 100
                        LabelWidthInPixels = 265
                        LabelColumns = 3
                        ' 10 rows by 3 columns matches the 30 labels per page.
                        LabelRows = 10
                        LabelsSpaceBetween = 10
                        'CALCULATE BEGIN ROW AND COLUMN FROM NUMBER OF LABELS
                        TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                        TempString2 = Trim(TempString)
                        LabelNumber = CInt(TempString2)
                        'Most important formulae on this page - use to indexing your laser page
                        LabelColumnNumber = 1 + ((LabelNumber - 1) \ LabelRows)
                        ' Label 14 on a large sheet numbered down: column = 1 + 13 \ 10 = 2 and
                        ' row = 14 − 1×10 = 4.
                        LabelRowNumber = LabelNumber - ((LabelColumnNumber - 1) * LabelRows)
                        PrintDialog1.Document = PrintDocument10
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            PrintDocument10.Print()
                        End If
                    End If

                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormLargeLabelsNumberedDown.MaskedTextBox1.Text = Trim(TempString)
                Else 'ONE STAMP PER PAGE PRINTING FOR GENERIC PRINTER
                    'SET UP LOCATION OF  BATES NUMBER - ABLE TO START PRINTING ABOVE "0" IF NECESSARY
                    Try
                        ' Multiplying by 100 turns inches into the printer Graphics default unit
                        ' of hundredths of an inch. For example, 1.5 inches gives 150 − 20 = 130.
                        ' Text that is not a number is caught and stops the print.
                        Drawpoint.Y = (100.0 * CSng(MaskedTextBoxInchesFromBottom.Text)) - 20.0  'SEE PRINT DOCUMENTATION FOR REASON 20
                    Catch ex As Exception
                        MessageBox.Show("ERROR - Invalid Data - Inches From Top", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                        ContinueFlag = False
                    End Try
                    If ContinueFlag = True Then
                        'START NUMBERING NORMAL NUMBERING
                        If BeginningPageNumber = EndingPageNumber Then
                            PrintDialog1.Document = PrintDocument1
                            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                                ' OutputString is built after the user confirms the dialog and
                                ' before Print, so it is ready when PrintDocument1's handler
                                ' measures and draws it.
                                SetOutputString()
                                PrintDocument1.Print()
                                If IncreaseNumberFlag = True Then
                                    ' The counter bounces at the ends of 1–999999. Going up at
                                    ' 999999 it reverses and steps down, and going down at 1 it
                                    ' reverses and steps up. With increment 1, printing 999999
                                    ' leaves 999998 and a falling direction.
                                    If BeginningPageNumber < 999999 Then
                                        BeginningPageNumber = BeginningPageNumber + PageNumberIncrement
                                    Else
                                        IncreaseNumberFlag = False
                                        BeginningPageNumber = BeginningPageNumber - PageNumberIncrement
                                    End If
                                Else
                                    If BeginningPageNumber > 1 Then
                                        BeginningPageNumber = BeginningPageNumber - PageNumberIncrement
                                    Else
                                        IncreaseNumberFlag = True
                                        BeginningPageNumber = BeginningPageNumber + PageNumberIncrement
                                    End If
                                End If
                                ' Both boxes receive the new number, so the fields stay equal and
                                ' the next click again takes this single-page branch.
                                TempString = Str(BeginningPageNumber)
                                TempString2 = Trim(TempString)
                                MaskedTextBoxBeginningPageNumber.Text = TempString2
                                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                            End If
                        ElseIf EndingPageNumber > BeginningPageNumber Then
                            ' A rising range is printed as one job by PrintDocument2, whose
                            ' handler draws one page per number until the ending number is passed.
                            PrintDialog1.Document = PrintDocument2
                            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                                SetOutputString()
                                PrintDocument2.Print()
                            End If
                        Else
                            'BACKWARDS
                            PrintDialog1.Document = PrintDocument5
                            ' A falling range is printed through PrintDocument5.
                            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                                SetOutputString()
                                PrintDocument5.Print()
                            End If
                        End If
                    End If
                End If
            End If
        Else 'HERE WE ARE ASSUMING WE INTENDED TO ENTER SOME SORT OF LETTER
            ' Letter mode: the beginning text failed as a number but starts with a letter.
            Try
                ' The ending field is also judged only by its first character, and an empty field
                ' is rejected through the Catch.
                EndingPageLetterAsInteger = Asc(MaskedTextBoxEndingPageNumber.Text)
            Catch ex As Exception
                ValidEndingLetterFlag = False 'Not a letter
            End Try
            If ValidEndingLetterFlag = True Then
                Select Case EndingPageLetterAsInteger
                    Case 65 To 90 'A to Z in ASCII code
                        ValidEndingLetterFlag = True
                    Case 97 To 122  'a to z in ASCII code
                        ValidEndingLetterFlag = True
                    Case Else
                        ValidEndingLetterFlag = False
                End Select
            End If
            If ValidEndingLetterFlag = False Then
                MessageBox.Show("ERROR - Invalid Data - Ending Page Letter", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Else
                'HERE WE HAVE TO MAKE UPPERCASE AND LOWERCASE THE SAME TO CONTINUE
                If BeginningPageLetterAsInteger <= 90 Then 'ie uppercase letter <= Z
                    ' The ending letter is folded to the beginning letter's case using the 32-code
                    ' gap between the cases, and the box is rewritten to match. For example,
                    ' beginning "B" (66) and ending "e" (101) gives 101 − 32 = 69, so the box
                    ' shows "E".
                    If EndingPageLetterAsInteger >= 97 Then
                        EndingPageLetterAsInteger = EndingPageLetterAsInteger - 32
                        MaskedTextBoxEndingPageNumber.Text = Chr(EndingPageLetterAsInteger)
                    End If
                ElseIf BeginningPageLetterAsInteger >= 97 Then 'ie lowercase letter >= a
                    If EndingPageLetterAsInteger <= 90 Then
                        ' For example, beginning "c" (99) and ending "F" (70) gives 70 + 32 = 102,
                        ' so the range compares as c to f.
                        EndingPageLetterAsInteger = EndingPageLetterAsInteger + 32
                        MaskedTextBoxEndingPageNumber.Text = Chr(EndingPageLetterAsInteger)
                    End If
                End If

                ' Once the cases agree, direction follows letter order; equal letters leave
                ' IncreaseNumberFlag unchanged, as in numeric mode.
                Select Case EndingPageLetterAsInteger
                    Case Is < BeginningPageLetterAsInteger
                        'BACKWARDS ~ NOTE THAT AN INCREASE NUMBER FLAG BACKWARDS HERE WOULD BE DECREASING LETTERS (A BEFORE B)
                        IncreaseNumberFlag = False
                    Case Is = BeginningPageLetterAsInteger 'DON'T CHANGE LETTERS IF THE SAME
                    Case Else 'ie EndingPageLetterAsInteger > BeginningPageLetterAsInteger
                        IncreaseNumberFlag = True
                End Select

                If RadioButtonLabels1.Checked = True Then
                    'FOR SMALL LABELS NUMBERED ACROSS, BEGINNING NUMBER MUST BE 1-80 ============================================
                    'CHECK FOR VALID STARTING LABEL NUMBER
                    InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                    FormSmallLabelsNumberedAcross.ShowDialog()
                    If FormSmallLabelsNumberedAcross.DialogResult = DialogResult.OK Then
                        'SET PRINTER PARAMETERS
                        LabelsPerPage = 80
                        LabelHeightInPixels = 50
                        LabelWidthInPixels = 175
                        LabelColumns = 4
                        LabelsSpaceBetween = 25
                        'CALCULATE BEGIN ROW AND COLUMN FROM NUMBER OF LABELS
                        TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                        TempString2 = Trim(TempString)
                        LabelNumber = CInt(TempString2)
                        'Most important formulae on this page - use to indexing your laser page
                        LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)
                        ' Same across indexing as in numeric mode, but letter mode prints through
                        ' PrintDocument11.
                        LabelColumnNumber = LabelNumber - ((LabelRowNumber - 1) * LabelColumns)
                        PrintDialog1.Document = PrintDocument11
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            PrintDocument11.Print()
                        End If
                    End If
                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormSmallLabelsNumberedAcross.MaskedTextBox1.Text = Trim(TempString)
                ElseIf RadioButtonLabels2.Checked = True Then
                    'FOR SMALL LABELS NUMBERED DOWN, BEGINNING NUMBER MUST BE 1-80 ==============================================================
                    'CHECK FOR VALID STARTING LABEL NUMBER
                    InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                    FormSmallLabelsNumberedDown.ShowDialog()
                    If FormSmallLabelsNumberedDown.DialogResult = DialogResult.OK Then
                        'SET PRINTER PARAMETERS
                        LabelsPerPage = 80
                        LabelHeightInPixels = 50
                        LabelWidthInPixels = 175
                        LabelColumns = 4
                        LabelRows = 20
                        LabelsSpaceBetween = 25
                        'CALCULATE BEGIN ROW AND COLUMN FROM NUMBER OF LABELS
                        TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                        TempString2 = Trim(TempString)
                        LabelNumber = CInt(TempString2)
                        'Most important formulae on this page - use to indexing your laser page
                        LabelColumnNumber = 1 + ((LabelNumber - 1) \ LabelRows)
                        ' Same down indexing as in numeric mode; letter mode numbered-down sheets
                        ' use PrintDocument9.
                        LabelRowNumber = LabelNumber - ((LabelColumnNumber - 1) * LabelRows)
                        PrintDialog1.Document = PrintDocument9
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            PrintDocument9.Print()
                        End If
                    End If
                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormSmallLabelsNumberedDown.MaskedTextBox1.Text = Trim(TempString)
                ElseIf RadioButtonLabels3.Checked = True Then
                    'FOR LARGE LABELS NUMBERED ACROSS, BEGINNING NUMBER MUST BE 1-30 =============================================================
                    'CHECK FOR VALID STARTING LABEL NUMBER
                    InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                    FormLargeLabelsNumberedAcross.ShowDialog()
                    If FormLargeLabelsNumberedAcross.DialogResult = DialogResult.OK Then
                        'SET PRINTER PARAMETERS
                        LabelsPerPage = 30
                        LabelHeightInPixels = 100
                        LabelWidthInPixels = 265
                        LabelColumns = 3
                        LabelsSpaceBetween = 10
                        'CALCULATE BEGIN ROW AND COLUMN FROM NUMBER OF LABELS
                        TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                        TempString2 = Trim(TempString)
                        LabelNumber = CInt(TempString2)
                        'Most important formulae on this page - use to indexing your laser page
                        LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)
                        ' Large across labels in letter mode also use PrintDocument11, with only
                        ' the geometry changed.
                        LabelColumnNumber = LabelNumber - ((LabelRowNumber - 1) * LabelColumns)
                        PrintDialog1.Document = PrintDocument11
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            PrintDocument11.Print()
                        End If
                    End If

                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormLargeLabelsNumberedAcross.MaskedTextBox1.Text = Trim(TempString)
                ElseIf RadioButtonLabels4.Checked = True Then
                    'FOR LARGE LABELS NUMBERED DOWN, BEGINNING NUMBER MUST BE 1-30 ============================================================
                    'CHECK FOR VALID STARTING LABEL NUMBER
                    InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                    FormLargeLabelsNumberedDown.ShowDialog()
                    If FormLargeLabelsNumberedDown.DialogResult = DialogResult.OK Then
                        'SET PRINTER PARAMETERS
                        LabelsPerPage = 30
                        LabelHeightInPixels = 100
                        LabelWidthInPixels = 265
                        LabelColumns = 3
                        LabelRows = 10
                        LabelsSpaceBetween = 10
                        'CALCULATE BEGIN ROW AND COLUMN FROM NUMBER OF LABELS
                        TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                        TempString2 = Trim(TempString)
                        LabelNumber = CInt(TempString2)
                        'Most important formulae on this page - use to indexing your laser page
                        LabelColumnNumber = 1 + ((LabelNumber - 1) \ LabelRows)
                        ' Large down labels in letter mode share PrintDocument9 with small down
                        ' labels.
                        LabelRowNumber = LabelNumber - ((LabelColumnNumber - 1) * LabelRows)
                        PrintDialog1.Document = PrintDocument9
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            PrintDocument9.Print()
                        End If
                    End If
                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormLargeLabelsNumberedDown.MaskedTextBox1.Text = Trim(TempString)
                Else 'ONE STAMP PER PAGE PRINTING FOR GENERIC PRINTER
                    ' The same letter at both ends prints one page, then steps the letter so the
                    ' next click prints the following one.
                    If BeginningPageLetterAsInteger = EndingPageLetterAsInteger Then
                        PrintDialog1.Document = PrintDocument1
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            ' SetOutputStringLetters is the letter-mode counterpart of
                            ' SetOutputString, called before Print so the handler has text to
                            ' draw.
                            SetOutputStringLetters()
                            PrintDocument1.Print()
                            ' Each case keeps its own bounds. With increment 1, an uppercase Z
                            ' going up turns into Y with a falling direction, and A going down
                            ' turns into B with a rising one; lowercase works the same between a
                            ' and z.
                            If (BeginningPageLetterAsInteger >= 65 And BeginningPageLetterAsInteger <= 90) Then 'it is an uppercase letter
                                If IncreaseNumberFlag = True Then
                                    If BeginningPageLetterAsInteger < 90 Then
                                        BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
                                    Else
                                        IncreaseNumberFlag = False
                                        BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
                                    End If
                                Else
                                    If BeginningPageLetterAsInteger > 65 Then
                                        BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
                                    Else
                                        IncreaseNumberFlag = True
                                        BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
                                    End If
                                End If
                            ElseIf (BeginningPageLetterAsInteger >= 97 And BeginningPageLetterAsInteger <= 122) Then 'it is an lowercase letter
                                If IncreaseNumberFlag = True Then
                                    If BeginningPageLetterAsInteger < 122 Then
                                        BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
                                    Else
                                        IncreaseNumberFlag = False
                                        BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
                                    End If
                                Else
                                    If BeginningPageLetterAsInteger > 97 Then
                                        BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
                                    Else
                                        IncreaseNumberFlag = True
                                        BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
                                    End If
                                End If
                                'No else required - can't get to this point without both beginning and ending page letters being letters
                            End If

                            ' Chr turns the stepped code back into a character, and both boxes get
                            ' it so they stay equal for the next click.
                            MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                        End If
                    ElseIf BeginningPageLetterAsInteger < EndingPageLetterAsInteger Then
                        ' Rising letter ranges print through PrintDocument7, falling ones through
                        ' PrintDocument8.
                        PrintDialog1.Document = PrintDocument7
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            SetOutputStringLetters()
                            PrintDocument7.Print()
                        End If
                    Else 'BACKWARDS
                        PrintDialog1.Document = PrintDocument8
                        If PrintDialog1.ShowDialog() = DialogResult.OK Then
                            SetOutputStringLetters()
                            PrintDocument8.Print()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws a single stamp. HasMorePages is never set and defaults to False, so each Print
    ''' produces one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim brush As New SolidBrush(Drawbrushcolor)
        ' Font height, text width and hard margins are stored in form fields just before
        ' SetLocationNumbersXY runs, so they reflect this printer and the current OutputString.
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)
        TextSize = System.Windows.Forms.TextRenderer.MeasureText(OutputString, Drawfont)
        TextWidth = TextSize.Width
        ' HardMarginX and HardMarginY are the unprintable edges in hundredths of an inch; CInt
        ' rounds them to whole units.
        LeftMargin = CInt(e.PageSettings.HardMarginX)
        TopMargin = CInt(e.PageSettings.HardMarginY)
        'So numbers stamped at left, right or centre with same effort - but 0,0 defined only by where stamp is placed on the laser printer
        SetLocationNumbersXY()
        e.Graphics.DrawString(OutputString, Drawfont, brush, Drawpoint)
        ' The brush is created for each page and disposed after drawing.
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Prints a rising range as one job, one number per page, raising PrintPage again until the
    ''' counter passes EndingPageNumber.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim brush As New SolidBrush(Drawbrushcolor)
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)
        LeftMargin = CInt(e.PageSettings.HardMarginX)
        TopMargin = CInt(e.PageSettings.HardMarginY)
        ' OutputString is rebuilt before measuring, so the width used for placement matches this
        ' page's number rather than the previous one.
        SetOutputString()
        TextSize = System.Windows.Forms.TextRenderer.MeasureText(OutputString, Drawfont)
        TextWidth = TextSize.Width
        SetLocationNumbersXY()
        e.Graphics.DrawString(OutputString, Drawfont, brush, Drawpoint)
        brush.Dispose()
        ' After drawing, the counter advances and the box shows the next value. For 5 to 7 with
        ' increment 1, pages are drawn with the counter at 5, 6 and 7; after the third page it is
        ' 8, which exceeds 7, so the job ends. With increment 2 from 5 to 8, pages are drawn only
        ' at 5 and 7.
        BeginningPageNumber = BeginningPageNumber + PageNumberIncrement
        TempString = Str(BeginningPageNumber)
        BeginningPageNumberAsString = Trim(TempString)
        MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString
        If BeginningPageNumber > EndingPageNumber Then
            ' Going past 999999 shows "999999" in the box and sets a falling direction, while
            ' BeginningPageNumber itself keeps the larger value.
            If BeginningPageNumber > 999999 Then
                'THIS FIX IS BEST AS EndingPageNumber constantly has getting updated IN THE CASE OF SMALL / LARGE LABELS
                MaskedTextBoxBeginningPageNumber.Text = "999999"
                IncreaseNumberFlag = False
            End If
            ' The ending box is copied from the beginning box, so after the job both fields hold
            ' the next number and the next click takes the single-page branch.
            e.HasMorePages = False
            MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
        Else
            ' Setting HasMorePages to True makes the PrintDocument raise PrintPage again for the
            ' next number.
            e.HasMorePages = True
        End If
    End Sub

    ''' <summary>
    ''' Draws one number into a single label cell chosen by LabelRowNumber and LabelColumnNumber.
    ''' HasMorePages stays False, so one Print gives one page.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        Dim brush As New SolidBrush(Drawbrushcolor)
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)
        TextSize = System.Windows.Forms.TextRenderer.MeasureText(OutputString, Drawfont)
        TextWidth = TextSize.Width
        LeftMargin = CInt(e.PageSettings.HardMarginX)
        TopMargin = CInt(e.PageSettings.HardMarginY)
        'NEED TO SHIFT X EACH TIME TO DRAW ACROSS PRINTABLE PAGE
        'CALCS GET SMALLER BY LEFTMARGIN FACTOR
        Drawpoint.X = (LabelColumnNumber * LabelsSpaceBetween _
            + ((LabelColumnNumber - 1) * LabelWidthInPixels) _
            + ((LabelWidthInPixels - TextWidth) / 2.0)) _
            - LeftMargin
        ' X, set just above, centres the text within its column. For small labels in column 3 with
        ' text 75 wide: 3×25 + 2×175 + (175 − 75)/2 = 475, minus LeftMargin. Y starts 50 units
        ' down, adds one label height per earlier row, then centres vertically: row 2, height 50
        ' and font height 14 give 50 + 50 + 25 − 7 = 118, minus TopMargin. The margins are
        ' subtracted because the printer Graphics origin sits at the printable area's corner, not
        ' the paper's.
        Drawpoint.Y = ((50 + ((LabelRowNumber - 1) * LabelHeightInPixels)) + ((LabelHeightInPixels) / 2.0) - (FontHeightPrinter / 2.0F)) _
            - TopMargin
        e.Graphics.DrawString(OutputString, Drawfont, brush, Drawpoint)
        brush.Dispose()

        ' The counter moves one increment in the current direction and is clamped to 1–999999. The
        ' ending number is pulled along so it never lies behind the counter in that direction; for
        ' example, going down from 1 stays at 1, with the ending number also at 1.
        If IncreaseNumberFlag = True Then
            BeginningPageNumber = BeginningPageNumber + PageNumberIncrement
            If BeginningPageNumber > 999999 Then
                BeginningPageNumber = 999999
            End If
            If BeginningPageNumber > EndingPageNumber Then
                EndingPageNumber = BeginningPageNumber
            End If
        Else
            BeginningPageNumber = BeginningPageNumber - PageNumberIncrement
            If BeginningPageNumber < 1 Then
                BeginningPageNumber = 1
            End If
            If EndingPageNumber > BeginningPageNumber Then
                EndingPageNumber = BeginningPageNumber
            End If
        End If

        ' LabelNumber counts through the sheet and wraps from LabelsPerPage back to 1, for example
        ' from 80 to 1 on small sheets. LabelRowNumber and LabelColumnNumber are not recomputed
        ' here.
        LabelNumber = LabelNumber + 1
        If LabelNumber > LabelsPerPage Then
            LabelNumber = 1
        End If
        ' Both boxes show the updated values, trimmed of the leading space that Str adds.
        TempString = Str(BeginningPageNumber)
        BeginningPageNumberAsString = Trim(TempString)
        MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString
        TempString = Str(EndingPageNumber)
        EndingPageNumberAsString = Trim(TempString)
        MaskedTextBoxEndingPageNumber.Text = EndingPageNumberAsString
    End Sub

End Class

' Validates the beginning and ending page fields as either numbers or single ASCII letters, then
' prints either one sheet or a label sheet, and after a one-sheet print advances the beginning
' page field for the next press. Numbers go through SetOutputString to PrintDocument1 or
' PrintDocument3; letters go through SetOutputStringLetters to PrintDocument1 or PrintDocument6,
' and each set-output call runs only after the print dialog returns OK and just before Print.
' Flags, page values, label geometry and IncreaseNumberFlag are form-level fields, not locals of
' this method, so their values persist between presses. The page text boxes are re-read on every
' press, so writing new values back into them is what moves the sequence forward.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub ButtonPrintNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintNext.Click

        ' These locals exist only so that each Catch below can name an already-declared variable;
        ' VB assigns the caught exception to it, and nothing reads it afterward.
        Dim ValidNumberErrorMessage As Exception
        Dim ValidLetterErrorMessage As Exception
        Dim ValidYErrorMessage As Exception
        Dim ValidEndingNumberErrorMessage As Exception
        Dim ValidEndingLetterErrorMessage As Exception

        ' The validity flags are fields that keep their values between presses, so they are reset
        ' to True here; otherwise one failed entry would keep later valid entries from printing.
        ContinueFlag = True
        ValidBeginningNumberFlag = True
        ValidEndingNumberFlag = True
        ValidBeginningLetterFlag = True
        ValidEndingLetterFlag = True
        ValidTopMarginFlag = True

        'Check for valid Page Number Input
        Try
            ' If assigning the text to the numeric field throws, the entry is treated as not a
            ' number and the letter test below decides; the field keeps its earlier value.
            BeginningPageNumber = MaskedTextBoxBeginningPageNumber.Text
        Catch ValidNumberErrorMessage
            ValidBeginningNumberFlag = False
        End Try

        Try
            ' Asc throws on empty text, which marks the letter as invalid; otherwise this is the
            ' code of the first character only, so "5" gives 53 and fails the range test below.
            BeginningPageLetterAsInteger = Asc(MaskedTextBoxBeginningPageNumber.Text)
        Catch ValidLetterErrorMessage
            ValidBeginningLetterFlag = False
        End Try

        ' Only ASCII A–Z (65–90) and a–z (97–122) count as page letters; digits, punctuation and
        ' other characters clear the flag.
        If ValidBeginningLetterFlag = True Then
            Select Case BeginningPageLetterAsInteger
                Case 65 To 90
                    ValidBeginningLetterFlag = True
                Case 97 To 122
                    ValidBeginningLetterFlag = True
                Case Else
                    ValidBeginningLetterFlag = False
            End Select
        End If

        ' The entry is rejected only when it is neither a number nor a letter; when both tests
        ' pass, the number branch wins because it is checked first.
        If ValidBeginningNumberFlag = False And ValidBeginningLetterFlag = False Then
            MessageBox.Show("ERROR - Invalid Data - Beginning Page Number/Letter", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Exit Sub
        End If

        If ValidBeginningNumberFlag = True Then 'check for valid Beginning Page Number Input
            Try
                ' An ending number that fails to convert is not an error here; the branches below
                ' fall back to a one-page range that starts and ends at the beginning number.
                EndingPageNumber = MaskedTextBoxEndingPageNumber.Text
            Catch ValidEndingNumberErrorMessage
                ValidEndingNumberFlag = False
            End Try

            ' The two bounds force the direction: a run starting at 1 can only count up, and one
            ' starting at 999999 can only count down, whatever the ending field holds.
            If BeginningPageNumber = 1 Then
                IncreaseNumberFlag = True
                If ValidEndingNumberFlag = False Then
                    EndingPageNumber = BeginningPageNumber
                End If
            ElseIf BeginningPageNumber = 999999 Then
                IncreaseNumberFlag = False
                If ValidEndingNumberFlag = False Then
                    EndingPageNumber = BeginningPageNumber
                End If
            ElseIf ValidEndingNumberFlag = True Then
                ' When the ending equals the beginning, neither branch runs and IncreaseNumberFlag
                ' keeps whatever direction the previous press left, so a one-page run continues in
                ' that direction.
                If EndingPageNumber < BeginningPageNumber Then
                    IncreaseNumberFlag = False
                ElseIf EndingPageNumber > BeginningPageNumber Then
                    IncreaseNumberFlag = True
                End If
            Else
                ' With no usable ending number, the range collapses to the single beginning page
                ' and counts upward.
                EndingPageNumber = BeginningPageNumber
                IncreaseNumberFlag = True
            End If

            ' The four label radio buttons select sheet layouts; if none is checked, the final
            ' Else prints a single sheet at a top offset instead of on labels.
            If RadioButtonLabels1.Checked = True Then
                ' The offset box's text is saved before the dialog opens because the label code
                ' reads a label number from this box and puts the saved text back afterward.
                InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                FormSmallLabelsNumberedAcross.ShowDialog()

                ' Cancelling the layout dialog skips printing entirely, and the offset box is not
                ' restored in that path.
                If FormSmallLabelsNumberedAcross.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    LabelsPerPage = 80         'Set Labels Parameters
                    LabelHeightInPixels = 50
                    LabelWidthInPixels = 175
                    LabelColumns = 4
                    LabelsSpaceBetween = 25

                    ' Only the first two characters are used, so the starting label number is
                    ' limited to two digits; Trim removes a trailing blank from a one-digit entry
                    ' such as "7 ".
                    TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)                                  'strip blanks
                    LabelNumber = CInt(TempString2)                                 'convert to integer
                    ' Across layouts fill each row left to right; with 4 columns, label 7 gives
                    ' row 1 + 6\4 = 2 and column 7 - 4 = 3.
                    LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)         'Next Line For "across" labels group
                    LabelColumnNumber = LabelNumber - (LabelRowNumber - 1) * LabelColumns

                    ' Numbered label sheets print through PrintDocument3, and SetOutputString runs
                    ' only after the user accepts the print dialog.
                    PrintDialog1.Document = PrintDocument3
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then
                        SetOutputString()
                        PrintDocument3.Print()
                    End If

                    ' The saved text is restored whether or not the print dialog was accepted, so
                    ' the offset box holds its earlier value again after the label print.
                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    ' The current label number is written back into the layout dialog's own box so
                    ' the dialog shows it the next time it opens; Str adds a leading space for
                    ' positive values, which Trim removes.
                    FormSmallLabelsNumberedAcross.MaskedTextBox1.Text = Trim(TempString)

                End If

            ElseIf RadioButtonLabels2.Checked = True Then
                InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                FormSmallLabelsNumberedDown.ShowDialog()

                If FormSmallLabelsNumberedDown.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    ' The down layout uses LabelRows instead of LabelColumns, so the position math
                    ' below counts columns first.
                    LabelsPerPage = 80         'Set Labels Parameters for down
                    LabelHeightInPixels = 50
                    LabelWidthInPixels = 175
                    LabelRows = 20
                    LabelsSpaceBetween = 25

                    TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)                                  'strip blanks
                    LabelNumber = CInt(TempString2)                                 'convert to integer
                    ' Down layouts fill each column top to bottom; with 20 rows, label 25 gives
                    ' column 1 + 24\20 = 2 and row 25 - 20 = 5.
                    LabelColumnNumber = 1 + ((LabelNumber - 1) \ LabelRows)         'Next Line For "down" labels group
                    LabelRowNumber = LabelNumber - (LabelColumnNumber - 1) * LabelRows

                    PrintDialog1.Document = PrintDocument3
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then
                        SetOutputString()
                        PrintDocument3.Print()
                    End If

                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormSmallLabelsNumberedDown.MaskedTextBox1.Text = Trim(TempString)

                End If

            ElseIf RadioButtonLabels3.Checked = True Then
                InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                FormLargeLabelsNumberedAcross.ShowDialog()

                If FormLargeLabelsNumberedAcross.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    ' The large layouts use fewer, bigger labels per sheet than the small ones,
                    ' and the across variant has 3 columns.
                    LabelsPerPage = 30         'Set Labels Parameters
                    LabelHeightInPixels = 100
                    LabelWidthInPixels = 265
                    LabelColumns = 3
                    LabelsSpaceBetween = 10

                    TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)                                  'strip blanks
                    LabelNumber = CInt(TempString2)                                 'convert to integer
                    ' With 3 columns, label 5 gives row 1 + 4\3 = 2 and column 5 - 3 = 2.
                    LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)         'Next Line For "across" labels group
                    LabelColumnNumber = LabelNumber - (LabelRowNumber - 1) * LabelColumns

                    PrintDialog1.Document = PrintDocument3
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then
                        SetOutputString()
                        PrintDocument3.Print()
                    End If

                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormLargeLabelsNumberedAcross.MaskedTextBox1.Text = Trim(TempString)

                End If

            ElseIf RadioButtonLabels4.Checked = True Then
                InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                FormLargeLabelsNumberedDown.ShowDialog()

                If FormLargeLabelsNumberedDown.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    ' The large down variant has 10 rows per column, which together with 30 labels
                    ' per sheet gives three columns.
                    LabelsPerPage = 30         'Set Labels Parameters
                    LabelHeightInPixels = 100
                    LabelWidthInPixels = 265
                    LabelRows = 10
                    LabelsSpaceBetween = 10

                    TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)                                  'strip blanks
                    LabelNumber = CInt(TempString2)                                 'convert to integer
                    ' With 10 rows, label 14 gives column 1 + 13\10 = 2 and row 14 - 10 = 4.
                    LabelColumnNumber = 1 + ((LabelNumber - 1) \ LabelRows)         'Next Line For "down" labels group
                    LabelRowNumber = LabelNumber - (LabelColumnNumber - 1) * LabelRows

                    PrintDialog1.Document = PrintDocument3
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then
                        SetOutputString()
                        PrintDocument3.Print()
                    End If

                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormLargeLabelsNumberedDown.MaskedTextBox1.Text = Trim(TempString)

                End If

            Else
                'check for valid Y input
                Try
                    ' The entry is scaled by 100 per inch and reduced by 20, so 1.5 gives Y = 130;
                    ' CSng throws on text that is not a number, which the Catch reports.
                    Drawpoint.Y = 100 * CSng(MaskedTextBoxInchesFromBottom.Text) - 20
                Catch ValidYErrorMessage
                    MessageBox.Show("ERROR - Invalid Data - Inches From Top", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    ValidTopMarginFlag = False
                End Try

                ' Page numbers advance only after the print dialog is accepted; cancelling leaves
                ' both fields unchanged for the next press.
                If ValidTopMarginFlag = True Then
                    PrintDialog1.Document = PrintDocument1 'Print single sided letters
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then             'Do "Print" Dialog Menu
                        SetOutputString()
                        PrintDocument1.Print()

                        ' The beginning number moves by PageNumberIncrement in the chosen
                        ' direction so the next press prints the next page.
                        If IncreaseNumberFlag = True Then
                            BeginningPageNumber = BeginningPageNumber + PageNumberIncrement
                            ' The clamp keeps the value inside 1..999999, and the ending is pushed
                            ' along when passed; for example, beginning 12, ending 12 and
                            ' increment 1 become 13 and 13.
                            If BeginningPageNumber > 999999 Then
                                BeginningPageNumber = 999999
                            End If
                            If BeginningPageNumber > EndingPageNumber Then
                                EndingPageNumber = BeginningPageNumber
                            End If
                        Else
                            ' Counting down mirrors the upward case: for example, beginning 5,
                            ' ending 3 and increment 1 give 4, and the ending stays at 3 until the
                            ' beginning drops below it.
                            BeginningPageNumber = BeginningPageNumber - PageNumberIncrement
                            If BeginningPageNumber < 1 Then
                                BeginningPageNumber = 1
                            End If
                            ' Pulling the ending down to the new beginning keeps the ending no
                            ' higher than the beginning while counting down, so the next press
                            ' still reads a downward range.
                            If EndingPageNumber > BeginningPageNumber Then
                                EndingPageNumber = BeginningPageNumber
                            End If
                        End If

                        ' Writing the values back matters because the next press re-reads both
                        ' boxes; Str puts a leading space before positive numbers, which is
                        ' trimmed off.
                        TempString = Str(BeginningPageNumber)                       'write new Page numbers to screen
                        TempString2 = Trim(TempString)                              'strip blanks
                        MaskedTextBoxBeginningPageNumber.Text = TempString2

                        TempString = Str(EndingPageNumber)
                        TempString2 = Trim(TempString)                              'strip blanks
                        MaskedTextBoxEndingPageNumber.Text = TempString2

                    End If
                End If
            End If

        ElseIf ValidBeginningNumberFlag = False And ValidBeginningLetterFlag = True Then 'Check for valid Page Letter Input
            Try
                ' The ending field is tested as a letter only here; in this branch a numeric
                ' ending is not accepted and falls back to the beginning letter.
                EndingPageLetterAsInteger = Asc(MaskedTextBoxEndingPageNumber.Text)
            Catch ValidEndingLetterErrorMessage
                ValidEndingLetterFlag = False
            End Try

            ' The same A–Z and a–z range test as for the beginning letter is applied to the ending
            ' letter.
            If ValidEndingLetterFlag = True Then
                Select Case EndingPageLetterAsInteger
                    Case 65 To 90
                        ValidEndingLetterFlag = True
                    Case 97 To 122
                        ValidEndingLetterFlag = True
                    Case Else
                        ValidEndingLetterFlag = False
                End Select
            End If

            ' An unusable ending becomes the beginning letter, so the range is one letter and
            ' counts upward.
            If ValidEndingLetterFlag = False Then
                EndingPageLetterAsInteger = BeginningPageLetterAsInteger
                IncreaseNumberFlag = True
                ValidEndingLetterFlag = True
            Else
                ' The ending letter is converted to the beginning letter's case by moving 32 codes
                ' and is shown in the box; for example, beginning "C" (67) and ending "f" (102)
                ' become "F" (70).
                If BeginningPageLetterAsInteger <= 90 Then
                    If EndingPageLetterAsInteger >= 97 Then
                        EndingPageLetterAsInteger = EndingPageLetterAsInteger - 32
                        MaskedTextBoxEndingPageNumber.Text = Chr(EndingPageLetterAsInteger)
                    End If
                ElseIf BeginningPageLetterAsInteger >= 97 Then
                    If EndingPageLetterAsInteger <= 90 Then
                        EndingPageLetterAsInteger = EndingPageLetterAsInteger + 32
                        MaskedTextBoxEndingPageNumber.Text = Chr(EndingPageLetterAsInteger)
                    End If
                End If

                ' Once both letters share a case, the codes compare in alphabetical order; equal
                ' letters leave IncreaseNumberFlag as the previous press set it.
                If EndingPageLetterAsInteger < BeginningPageLetterAsInteger Then 'Set Beginning Page Number Increase
                    IncreaseNumberFlag = False
                ElseIf EndingPageLetterAsInteger <> BeginningPageLetterAsInteger Then
                    IncreaseNumberFlag = True
                End If
            End If

            ' The letter branch repeats the four label layouts but prints through PrintDocument6
            ' with SetOutputStringLetters in place of the number output.
            If RadioButtonLabels1.Checked = True Then
                InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                FormSmallLabelsNumberedAcross.ShowDialog()

                If FormSmallLabelsNumberedAcross.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    LabelsPerPage = 80         'Set Labels Parameters
                    LabelHeightInPixels = 50
                    LabelWidthInPixels = 175
                    LabelColumns = 4
                    LabelsSpaceBetween = 25

                    TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)                                  'strip blanks
                    LabelNumber = CInt(TempString2)                                 'convert to integer
                    LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)         'Next Line For "across" labels group
                    LabelColumnNumber = LabelNumber - (LabelRowNumber - 1) * LabelColumns

                    ' Letter label sheets use a different print document than numbered ones, so
                    ' PrintDialog1 is pointed at PrintDocument6 before it is shown.
                    PrintDialog1.Document = PrintDocument6
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then
                        SetOutputStringLetters()
                        PrintDocument6.Print()
                    End If

                    ' As in the numbered case, the saved offset text is put back after the label
                    ' number has been borrowed from the box.
                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormSmallLabelsNumberedAcross.MaskedTextBox1.Text = Trim(TempString)

                End If

            ElseIf RadioButtonLabels2.Checked = True Then
                InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                FormSmallLabelsNumberedDown.ShowDialog()

                If FormSmallLabelsNumberedDown.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    LabelsPerPage = 80         'Set Labels Parameters for down
                    LabelHeightInPixels = 50
                    LabelWidthInPixels = 175
                    LabelRows = 20
                    LabelsSpaceBetween = 25

                    TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)                                  'strip blanks
                    LabelNumber = CInt(TempString2)                                 'convert to integer
                    ' Same down-order math as for numbers: column from integer division by
                    ' LabelRows, then row as the remainder position.
                    LabelColumnNumber = 1 + ((LabelNumber - 1) \ LabelRows)         'Next Line For "down" labels group
                    LabelRowNumber = LabelNumber - (LabelColumnNumber - 1) * LabelRows

                    PrintDialog1.Document = PrintDocument6
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then
                        SetOutputStringLetters()
                        PrintDocument6.Print()
                    End If

                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormSmallLabelsNumberedDown.MaskedTextBox1.Text = Trim(TempString)

                End If

            ElseIf RadioButtonLabels3.Checked = True Then
                InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                FormLargeLabelsNumberedAcross.ShowDialog()

                If FormLargeLabelsNumberedAcross.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    LabelsPerPage = 30         'Set Labels Parameters
                    LabelHeightInPixels = 100
                    LabelWidthInPixels = 265
                    LabelColumns = 3
                    LabelsSpaceBetween = 10

                    TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)                                  'strip blanks
                    LabelNumber = CInt(TempString2)                                 'convert to integer
                    ' Same across-order math as for numbers, using 3 columns.
                    LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)         'Next Line For "across" labels group
                    LabelColumnNumber = LabelNumber - (LabelRowNumber - 1) * LabelColumns

                    PrintDialog1.Document = PrintDocument6
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then
                        SetOutputStringLetters()
                        PrintDocument6.Print()
                    End If

                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormLargeLabelsNumberedAcross.MaskedTextBox1.Text = Trim(TempString)

                End If

            ElseIf RadioButtonLabels4.Checked = True Then
                InchesFromTopAsString = MaskedTextBoxInchesFromBottom.Text
                FormLargeLabelsNumberedDown.ShowDialog()

                If FormLargeLabelsNumberedDown.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    LabelsPerPage = 30         'Set Labels Parameters
                    LabelHeightInPixels = 100
                    LabelWidthInPixels = 265
                    LabelRows = 10
                    LabelsSpaceBetween = 10

                    TempString = Microsoft.VisualBasic.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)                                  'strip blanks
                    LabelNumber = CInt(TempString2)                                 'convert to integer
                    ' Same down-order math as for numbers, using 10 rows.
                    LabelColumnNumber = 1 + ((LabelNumber - 1) \ LabelRows)         'Next Line For "down" labels group
                    LabelRowNumber = LabelNumber - (LabelColumnNumber - 1) * LabelRows

                    PrintDialog1.Document = PrintDocument6
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then
                        SetOutputStringLetters()
                        PrintDocument6.Print()
                    End If

                    MaskedTextBoxInchesFromBottom.Text = InchesFromTopAsString
                    TempString = Str(LabelNumber)
                    FormLargeLabelsNumberedDown.MaskedTextBox1.Text = Trim(TempString)

                End If

            Else
                ' For single sheets the offset is parsed exactly as in the number branch, with 100
                ' units per inch less 20.
                Try
                    'check for valid Y input
                    Drawpoint.Y = 100 * CSng(MaskedTextBoxInchesFromBottom.Text) - 20
                Catch ValidYErrorMessage
                    MessageBox.Show("ERROR - Invalid Data - Inches From Top", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    ValidTopMarginFlag = False
                End Try

                If ValidTopMarginFlag = True Then
                    ' A single lettered sheet uses the same PrintDocument1 as single numbered
                    ' sheets; only the output string routine differs.
                    PrintDialog1.Document = PrintDocument1 'Print single sided letters
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then             'Do "Print" Dialog Menu
                        SetOutputStringLetters()                                    'set page number/letter ording

                        PrintDocument1.Print()

                        ' At the first or last letter of either case, the direction is forced away
                        ' from that end, so "A" always steps forward and "Z" always steps back.
                        Select Case BeginningPageLetterAsInteger
                            Case 65
                                IncreaseNumberFlag = True
                                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
                                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            Case 90
                                IncreaseNumberFlag = False
                                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
                                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            Case 97
                                IncreaseNumberFlag = True
                                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
                                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            Case 122
                                IncreaseNumberFlag = False
                                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
                                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            ' Between the ends, the step follows the current direction, and the
                            ' text box is updated by the range check below instead of here.
                            Case Else
                                If IncreaseNumberFlag = True Then
                                    BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
                                Else
                                    BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
                                End If
                        End Select

                        ' The ending letter was brought to the beginning letter's case above, so
                        ' this range check is also the beginning letter's case range.
                        Select Case EndingPageLetterAsInteger
                            Case 65 To 90
                                ' Stepping past "Z" or below "A" clamps the letter to that end and
                                ' reverses the direction; for example, "Y" (89) plus an increment
                                ' of 2 gives 91, which becomes "Z" (90) counting down.
                                If BeginningPageLetterAsInteger > 90 Then
                                    BeginningPageLetterAsInteger = 90
                                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                                    IncreaseNumberFlag = False
                                ElseIf BeginningPageLetterAsInteger < 65 Then
                                    BeginningPageLetterAsInteger = 65
                                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                                    IncreaseNumberFlag = True
                                Else
                                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                                    ' When the beginning passes the ending in the current
                                    ' direction, only the ending box is rewritten; the ending
                                    ' variable does not need updating because the next press reads
                                    ' the box again.
                                    Select Case IncreaseNumberFlag
                                        Case True
                                            If BeginningPageLetterAsInteger > EndingPageLetterAsInteger Then
                                                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                                            End If
                                        Case False
                                            If BeginningPageLetterAsInteger < EndingPageLetterAsInteger Then
                                                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                                            End If
                                    End Select
                                End If
                            Case 97 To 122
                                If BeginningPageLetterAsInteger > 122 Then
                                    BeginningPageLetterAsInteger = 122
                                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                                    ' In the lowercase range a clamp also rewrites the ending box
                                    ' from the ending letter code, which the uppercase clamp above
                                    ' does not do.
                                    MaskedTextBoxEndingPageNumber.Text = Chr(EndingPageLetterAsInteger)
                                    IncreaseNumberFlag = False
                                ElseIf BeginningPageLetterAsInteger < 97 Then
                                    ' The lower clamp for lowercase mirrors the uppercase one: "a"
                                    ' (97) with the direction set to count upward.
                                    BeginningPageLetterAsInteger = 97
                                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                                    MaskedTextBoxEndingPageNumber.Text = Chr(EndingPageLetterAsInteger)
                                    IncreaseNumberFlag = True
                                Else
                                    ' Inside the lowercase range, the ending follows the beginning
                                    ' when passed, as in the uppercase case.
                                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                                    Select Case IncreaseNumberFlag
                                        Case True
                                            If BeginningPageLetterAsInteger > EndingPageLetterAsInteger Then
                                                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                                            End If
                                        Case False
                                            If BeginningPageLetterAsInteger < EndingPageLetterAsInteger Then
                                                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                                            End If
                                    End Select
                                End If
                        End Select
                    End If
                End If
            End If
        End If

    End Sub

End Class

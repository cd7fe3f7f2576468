' Prints sequences of single letters onto label sheets and builds the text each label carries: the
' letter, or for the numeric builder the page number, wrapped in optional text before and after
' it. The two PrintPage handlers share the current letter, the end letter, the step, the direction
' flag and the label position (number, row, column) as form fields. Because these fields outlive a
' print job, a sheet that is left part-full is resumed at the next free label by the next job.
' Each label calls SetOutputStringLetters first, so OutputString holds the current letter before
' it is measured and drawn. The two TextChanged handlers turn typed spaces into underscores, and
' the string builders turn underscores back into spaces.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Tab2 Screen and Printer Subs"

    ''' <summary>
    ''' Fills each column top to bottom before moving right. A letter range from the beginning box
    ''' to the ending box is printed, and the page ends when LabelsPerPage labels are done. When the
    ''' range is still unfinished, the handler sets HasMorePages and is called again for the next
    ''' page, carrying on from the fields it left behind. When the range is finished, both boxes are
    ''' left on the next letter, so the next job continues the sequence.
    ''' </summary>
    Private Sub PrintDocument9_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument9.PrintPage
        Dim Drawbrush As New SolidBrush(Drawbrushcolor)
        ' Measured against the printer's Graphics so that vertical centring uses the device's own
        ' line height.
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)
        ' The hard margins are subtracted from every position below, so that label positions count
        ' from the paper edge and not from the corner of the printable area.
        LeftMargin = e.PageSettings.HardMarginX
        TopMargin = e.PageSettings.HardMarginY
        ' With a one-letter range, this branch prints a single label and then steps the letter,
        ' bouncing at the ends of the alphabet, so that repeated single prints walk back and forth
        ' through it.
        If BeginningPageLetterAsInteger = EndingPageLetterAsInteger Then
            SetOutputStringLetters()
            TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
            TextWidth = TextSize.Width
            ' Centres the text in its label across the page, with a LabelsSpaceBetween gap before
            ' each column. For example, column 2 with a gap of 10, a width of 200 and text 40 wide
            ' gives 20 + 200 + 80 = 300, minus LeftMargin.
            Drawpoint.X = LabelColumnNumber * LabelsSpaceBetween + (LabelColumnNumber - 1) * LabelWidthInPixels + (LabelWidthInPixels - TextWidth) / 2 - LeftMargin
            ' Centres the text vertically in its row, below a fixed offset of 50. For example, row
            ' 3 with a height of 100 and a font height of 20 gives 50 + 200 + 50 − 10 = 290, minus
            ' TopMargin.
            Drawpoint.Y = 50 + (LabelRowNumber - 1) * LabelHeightInPixels + LabelHeightInPixels / 2 - FontHeightPrinter / 2 - TopMargin

            e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)

            ' The single-label path steps in whichever direction the flag holds, unlike the range
            ' loops below, which step up or down according to how the two boxes compare.
            If IncreaseNumberFlag = True Then
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
            Else
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
            End If
            ' EndingPageLetterAsInteger still holds the letter just printed, so its case picks the
            ' alphabet to bounce within. An end letter outside both ranges leaves the boxes
            ' untouched here.
            Select Case EndingPageLetterAsInteger
                Case 65 To 90
                    If BeginningPageLetterAsInteger > 90 Then
                        If EndingPageLetterAsInteger = 90 Then
                            ' With Z just printed and a step of 1, the value becomes 91. It is
                            ' reflected to 89, so the box shows Y and later prints count downward.
                            BeginningPageLetterAsInteger = 90 - PageNumberIncrement
                            MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            IncreaseNumberFlag = False
                        Else
                            ' If the step jumped past Z from an earlier letter, the box is pinned
                            ' to Z and the direction turns downward.
                            MaskedTextBoxBeginningPageNumber.Text = "Z"
                            IncreaseNumberFlag = False
                        End If
                    ElseIf BeginningPageLetterAsInteger < 65 Then
                        ' Below the start of the alphabet: if the range was just A, the new start
                        ' becomes A plus the increment (B for an increment of 1). Otherwise only
                        ' the box is set to A. Either way counting turns upward, as the Z case
                        ' mirrors.
                        If EndingPageLetterAsInteger = 65 Then
                            BeginningPageLetterAsInteger = 65 + PageNumberIncrement
                            MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            IncreaseNumberFlag = True
                        Else
                            MaskedTextBoxBeginningPageNumber.Text = "A"
                            IncreaseNumberFlag = True
                        End If
                    Else
                        MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                    End If
                ' Lowercase letters are bounced at a and z in the same way.
                Case 97 To 122
                    If BeginningPageLetterAsInteger > 122 Then
                        If EndingPageLetterAsInteger = 122 Then
                            BeginningPageLetterAsInteger = 122 - PageNumberIncrement
                            MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            IncreaseNumberFlag = False
                        Else
                            MaskedTextBoxBeginningPageNumber.Text = "z"
                            IncreaseNumberFlag = False
                        End If
                    ElseIf BeginningPageLetterAsInteger < 97 Then
                        If EndingPageLetterAsInteger = 97 Then
                            BeginningPageLetterAsInteger = 97 + PageNumberIncrement
                            MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            IncreaseNumberFlag = True
                        Else
                            MaskedTextBoxBeginningPageNumber.Text = "a"
                            IncreaseNumberFlag = True
                        End If
                    Else
                        MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                    End If
            End Select

            ' Both boxes end up holding the same letter, which keeps the next job on this
            ' single-label path.
            MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text

            ' The label count advances so that it wraps back to 1 after a full sheet.
            LabelNumber = LabelNumber + 1
            If LabelNumber > LabelsPerPage Then
                LabelNumber = 1
            End If

            ' A single label never needs another page.
            e.HasMorePages = False

            Drawbrush.Dispose()
            Exit Sub
        End If

        ' If the beginning letter is below the end, the range is printed in ascending order.
        ' Otherwise the beginning must be above the end, because equality was handled above, and
        ' the range is printed in descending order.
        If BeginningPageLetterAsInteger < EndingPageLetterAsInteger Then
            ' Stops at whichever comes first: a full sheet or passing the end letter. LabelNumber
            ' can start above 1 when an earlier job left the sheet part-used.
            Do While LabelNumber <= LabelsPerPage And BeginningPageLetterAsInteger <= EndingPageLetterAsInteger
                SetOutputStringLetters()
                TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
                TextWidth = TextSize.Width
                Drawpoint.X = LabelColumnNumber * LabelsSpaceBetween + (LabelColumnNumber - 1) * LabelWidthInPixels + (LabelWidthInPixels - TextWidth) / 2 - LeftMargin
                Drawpoint.Y = 50 + (LabelRowNumber - 1) * LabelHeightInPixels + LabelHeightInPixels / 2 - FontHeightPrinter / 2 - TopMargin
                e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)
                ' The box is updated after every label, so it always shows the next letter to
                ' print.
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                LabelNumber = LabelNumber + 1
                ' Rows advance first and the column changes only after LabelRows labels. This
                ' gives the column-by-column order.
                LabelRowNumber = LabelRowNumber + 1
                If LabelRowNumber > LabelRows Then
                    LabelRowNumber = 1
                    LabelColumnNumber = LabelColumnNumber + 1
                End If
            Loop

            ' If the loop stopped because the sheet was full, the remaining letters go onto a new
            ' page.
            If BeginningPageLetterAsInteger <= EndingPageLetterAsInteger Then
                e.HasMorePages = True
            Else
                ' The range has finished. If the step went past z or Z, the box shows that last
                ' letter and the direction turns downward for single-label use. Otherwise the box
                ' keeps the letter after the end. For example, A to E with a step of 1 leaves F.
                Select Case EndingPageLetterAsInteger
                    Case 65 To 90
                        If BeginningPageLetterAsInteger > 90 Then
                            MaskedTextBoxBeginningPageNumber.Text = "Z"
                            IncreaseNumberFlag = False
                        End If
                    Case 97 To 122
                        If BeginningPageLetterAsInteger > 122 Then
                            MaskedTextBoxBeginningPageNumber.Text = "z"
                            IncreaseNumberFlag = False
                        End If
                    ' An end value outside both letter ranges leaves the box showing whatever
                    ' character the current value maps to.
                    Case Else
                        MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                End Select
                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                e.HasMorePages = False
            End If
            ' After a full sheet the position returns to the first label, row 1 and column 1. A
            ' part-filled sheet keeps its position, so the next job starts at the next free label.
            If LabelNumber > LabelsPerPage Then
                LabelNumber = 1
                LabelRowNumber = 1
                LabelColumnNumber = 1
            End If
        Else
            ' The descending run mirrors the ascending one, subtracting the step and stopping
            ' below the end letter.
            Do While LabelNumber <= LabelsPerPage And BeginningPageLetterAsInteger >= EndingPageLetterAsInteger
                SetOutputStringLetters()
                TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
                TextWidth = TextSize.Width
                Drawpoint.X = LabelColumnNumber * LabelsSpaceBetween + (LabelColumnNumber - 1) * LabelWidthInPixels + (LabelWidthInPixels - TextWidth) / 2 - LeftMargin
                Drawpoint.Y = 50 + (LabelRowNumber - 1) * LabelHeightInPixels + LabelHeightInPixels / 2 - FontHeightPrinter / 2 - TopMargin
                e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                LabelNumber = LabelNumber + 1
                LabelRowNumber = LabelRowNumber + 1
                If LabelRowNumber > LabelRows Then
                    LabelRowNumber = 1
                    LabelColumnNumber = LabelColumnNumber + 1
                End If
            Loop

            ' Letters at or above the end still remain, so they continue on a new page.
            If BeginningPageLetterAsInteger >= EndingPageLetterAsInteger Then
                e.HasMorePages = True
            Else
                ' If the step went past a or A, the box shows that letter and later single-label
                ' printing counts upward.
                Select Case EndingPageLetterAsInteger
                    Case 65 To 90
                        If BeginningPageLetterAsInteger < 65 Then
                            MaskedTextBoxBeginningPageNumber.Text = "A"
                            IncreaseNumberFlag = True
                        End If
                    Case 97 To 122
                        If BeginningPageLetterAsInteger < 97 Then
                            MaskedTextBoxBeginningPageNumber.Text = "a"
                            IncreaseNumberFlag = True
                        End If
                    Case Else
                        MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                End Select
                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                e.HasMorePages = False
            End If
            ' The position is reset only after a full sheet, as in the ascending case.
            If LabelNumber > LabelsPerPage Then
                LabelNumber = 1
                LabelRowNumber = 1
                LabelColumnNumber = 1
            End If
        End If
        Drawbrush.Dispose()
    End Sub

    ''' <summary>
    ''' Works the same as the column-by-column handler above, except for the placement order. Here
    ''' each row is filled left to right before moving down, with LabelColumns as the wrap point.
    ''' </summary>
    Private Sub PrintDocument11_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument11.PrintPage
        Dim Drawbrush As New SolidBrush(Drawbrushcolor)
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)
        LeftMargin = e.PageSettings.HardMarginX
        TopMargin = e.PageSettings.HardMarginY
        ' This single-label branch is the same bounce logic as in the other handler.
        If BeginningPageLetterAsInteger = EndingPageLetterAsInteger Then
            SetOutputStringLetters()
            TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
            TextWidth = TextSize.Width
            Drawpoint.X = LabelColumnNumber * LabelsSpaceBetween + (LabelColumnNumber - 1) * LabelWidthInPixels + (LabelWidthInPixels - TextWidth) / 2 - LeftMargin
            Drawpoint.Y = 50 + (LabelRowNumber - 1) * LabelHeightInPixels + LabelHeightInPixels / 2 - FontHeightPrinter / 2 - TopMargin

            e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)

            If IncreaseNumberFlag = True Then
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
            Else
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
            End If
            Select Case EndingPageLetterAsInteger
                Case 65 To 90
                    If BeginningPageLetterAsInteger > 90 Then
                        If EndingPageLetterAsInteger = 90 Then
                            BeginningPageLetterAsInteger = 90 - PageNumberIncrement
                            MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            IncreaseNumberFlag = False
                        Else
                            MaskedTextBoxBeginningPageNumber.Text = "Z"
                            IncreaseNumberFlag = False
                        End If
                    ElseIf BeginningPageLetterAsInteger < 65 Then
                        If EndingPageLetterAsInteger = 65 Then
                            BeginningPageLetterAsInteger = 65 + PageNumberIncrement
                            MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            IncreaseNumberFlag = True
                        Else
                            MaskedTextBoxBeginningPageNumber.Text = "A"
                            IncreaseNumberFlag = True
                        End If
                    Else
                        MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                    End If
                Case 97 To 122
                    If BeginningPageLetterAsInteger > 122 Then
                        If EndingPageLetterAsInteger = 122 Then
                            BeginningPageLetterAsInteger = 122 - PageNumberIncrement
                            MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            IncreaseNumberFlag = False
                        Else
                            MaskedTextBoxBeginningPageNumber.Text = "z"
                            IncreaseNumberFlag = False
                        End If
                    ElseIf BeginningPageLetterAsInteger < 97 Then
                        If EndingPageLetterAsInteger = 97 Then
                            BeginningPageLetterAsInteger = 97 + PageNumberIncrement
                            MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                            IncreaseNumberFlag = True
                        Else
                            MaskedTextBoxBeginningPageNumber.Text = "a"
                            IncreaseNumberFlag = True
                        End If
                    Else
                        MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                    End If
            End Select

            MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text

            LabelNumber = LabelNumber + 1
            If LabelNumber > LabelsPerPage Then
                LabelNumber = 1
            End If

            e.HasMorePages = False
            Drawbrush.Dispose()
            Exit Sub
        End If

        ' The ascending range loop is the same as before apart from the step to the next label
        ' position.
        If BeginningPageLetterAsInteger < EndingPageLetterAsInteger Then
            Do While LabelNumber <= LabelsPerPage And BeginningPageLetterAsInteger <= EndingPageLetterAsInteger
                SetOutputStringLetters()
                TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
                TextWidth = TextSize.Width
                Drawpoint.X = LabelColumnNumber * LabelsSpaceBetween + (LabelColumnNumber - 1) * LabelWidthInPixels + (LabelWidthInPixels - TextWidth) / 2 - LeftMargin
                Drawpoint.Y = 50 + (LabelRowNumber - 1) * LabelHeightInPixels + LabelHeightInPixels / 2 - FontHeightPrinter / 2 - TopMargin
                e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                LabelNumber = LabelNumber + 1
                ' The column advances first and wraps to the next row after LabelColumns labels.
                ' This gives the row-by-row order.
                LabelColumnNumber = LabelColumnNumber + 1
                If LabelColumnNumber > LabelColumns Then
                    LabelColumnNumber = 1
                    LabelRowNumber = LabelRowNumber + 1
                End If
            Loop

            If BeginningPageLetterAsInteger <= EndingPageLetterAsInteger Then
                e.HasMorePages = True
            Else
                Select Case EndingPageLetterAsInteger
                    Case 65 To 90
                        If BeginningPageLetterAsInteger > 90 Then
                            MaskedTextBoxBeginningPageNumber.Text = "Z"
                            IncreaseNumberFlag = False
                        End If
                    Case 97 To 122
                        If BeginningPageLetterAsInteger > 122 Then
                            MaskedTextBoxBeginningPageNumber.Text = "z"
                            IncreaseNumberFlag = False
                        End If
                    Case Else
                        MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                End Select
                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                e.HasMorePages = False
            End If
            ' After a full sheet the position returns to the top-left label.
            If LabelNumber > LabelsPerPage Then
                LabelNumber = 1
                LabelRowNumber = 1
                LabelColumnNumber = 1
            End If
        Else
            ' The descending range loop uses the same row-by-row placement.
            Do While LabelNumber <= LabelsPerPage And BeginningPageLetterAsInteger >= EndingPageLetterAsInteger
                SetOutputStringLetters()
                TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
                TextWidth = TextSize.Width
                Drawpoint.X = LabelColumnNumber * LabelsSpaceBetween + (LabelColumnNumber - 1) * LabelWidthInPixels + (LabelWidthInPixels - TextWidth) / 2 - LeftMargin
                Drawpoint.Y = 50 + (LabelRowNumber - 1) * LabelHeightInPixels + LabelHeightInPixels / 2 - FontHeightPrinter / 2 - TopMargin
                e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                LabelNumber = LabelNumber + 1
                ' The column advances first, as in the ascending loop of this handler.
                LabelColumnNumber = LabelColumnNumber + 1
                If LabelColumnNumber > LabelColumns Then
                    LabelColumnNumber = 1
                    LabelRowNumber = LabelRowNumber + 1
                End If
            Loop

            If BeginningPageLetterAsInteger >= EndingPageLetterAsInteger Then
                e.HasMorePages = True
            Else
                Select Case EndingPageLetterAsInteger
                    Case 65 To 90
                        If BeginningPageLetterAsInteger < 65 Then
                            MaskedTextBoxBeginningPageNumber.Text = "A"
                            IncreaseNumberFlag = True
                        End If
                    Case 97 To 122
                        If BeginningPageLetterAsInteger < 97 Then
                            MaskedTextBoxBeginningPageNumber.Text = "a"
                            IncreaseNumberFlag = True
                        End If
                    Case Else
                        MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                End Select
                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                e.HasMorePages = False
            End If
            If LabelNumber > LabelsPerPage Then
                LabelNumber = 1
                LabelRowNumber = 1
                LabelColumnNumber = 1
            End If
        End If
        Drawbrush.Dispose()
    End Sub

#End Region

#Region "Tab2 Form Setup Events and Subs"

    ''' <summary>
    ''' Swaps spaces for underscores as they are typed, so that leading and trailing spaces are not
    ''' lost. SetOutputString and SetOutputStringLetters turn them back into spaces.
    ''' </summary>
    Private Sub TextBoxTextToPrecedePageNumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTextToPrecedePageNumber.TextChanged
        ' users are allowed to enter spaces into the TextBoxTextToPrecedePageNumber.
        ' Doing so forces the use of an underline in place of a space, because any input
        'to the Text box beyound spaces is stripped of leading and ending spaces. allow allows all multiple spaces at the beginning to be lost
        ' however, both the user entered underline and space characters will be copied to the output based
        '     on value if the TextToPrecedePageNumber.text and TextToFollowPageNumber.text versus
        ' the Page numbers.
        Dim I As Integer
        Dim SpaceLocation As Integer
        ' A value of 1000 marks that no space was found.
        SpaceLocation = 1000
        Dim SearchLookFor As String
        SearchLookFor = " "
        If Len(TextBoxTextToPrecedePageNumber.Text) > 0 Then
            ' The loop does not stop at the first match, so SpaceLocation ends on the last space
            ' in the text.
            For I = 0 To Me.TextBoxTextToPrecedePageNumber.Text.Length - 1
                If Asc(TextBoxTextToPrecedePageNumber.Text.Chars(I)) = Asc(SearchLookFor) Then
                    SpaceLocation = I
                End If
            Next I
            If SpaceLocation < 1000 Then
                TempString3 = TextBoxTextToPrecedePageNumber.Text
                ' Setting Text raises TextChanged again. On that pass no spaces remain, so nothing
                ' is replaced and the recursion stops.
                TextBoxTextToPrecedePageNumber.Text = TempString3.Replace(" ", "_")
                ' Changing Text moves the caret, so it is put back just after the last replaced
                ' character.
                TextBoxTextToPrecedePageNumber.SelectionStart = SpaceLocation + 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as the preceding-text handler, for the text after the number.
    ''' </summary>
    Private Sub TextBoxTextToFollowPageNumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTextToFollowPageNumber.TextChanged
        ' users are allowed to enter spaces into the TextBoxTextToFollowPageNumber.
        ' Doing so forces the use of an underline in place of a space, because any input
        'to the Text box beyound spaces is stripped of leading and ending spaces.
        ' however, both the user entered underline and space characters  will be copied to the output based
        '     on value if the TextToPrecedePageNumber.text and TextToFollowPageNumber.text versus
        ' the Page numbers.
        Dim I As Integer
        Dim SpaceLocation As Integer
        SpaceLocation = 1000
        Dim SearchLookFor As String
        SearchLookFor = " "
        If Len(TextBoxTextToFollowPageNumber.Text) > 0 Then
            For I = 0 To Me.TextBoxTextToFollowPageNumber.Text.Length - 1
                If Asc(TextBoxTextToFollowPageNumber.Text.Chars(I)) = Asc(SearchLookFor) Then
                    SpaceLocation = I
                End If
            Next I
            If SpaceLocation < 1000 Then
                TempString3 = TextBoxTextToFollowPageNumber.Text
                TextBoxTextToFollowPageNumber.Text = TempString3.Replace(" ", "_")
                TextBoxTextToFollowPageNumber.SelectionStart = SpaceLocation + 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the numeric label text: the preceding text, the trimmed beginning number, and the
    ''' following text, with underscores turned back into spaces. When leading zeros are on, the
    ''' number is padded to the field width. The number of zeros comes from BeginningPageNumber,
    ''' while the digits come from the box text, so the two must hold the same value.
    ''' </summary>
    Private Sub SetOutputString()
        ' use to set up a string created from input information, changing
        ' underscore characters to space characters when they exist in the input 
        ' information

        TempString3 = TextBoxTextToPrecedePageNumber.Text
        ' If TempString3 has any length and an underline then change
        'the underline to a space
        If Len(TempString3) > 0 Then
            TempString4 = TempString3.Replace("_", " ")
        Else
            TempString4 = ""
        End If


        ' Without leading zeros the number is used as typed, after trimming.
        If CheckBoxLeadingZeros.Checked = False Then
            OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
        Else
            Try
                ' Converts the combo text implicitly. If the conversion fails, the width falls
                ' back to 6 and the combo is set to show it.
                NumberFieldDigits = ComboBoxNumberFieldDigits.Text
            Catch ex As Exception
                NumberFieldDigits = 6
                ComboBoxNumberFieldDigits.Text = Str(NumberFieldDigits)
            End Try

            ' Widths outside 2 to 6 fall back to 6.
            If NumberFieldDigits < 2 Or NumberFieldDigits > 6 Then
                NumberFieldDigits = 6
            End If

            ' There are instances where the leading zeros is checked AND the
            ' number field digits size is exceeded by the number of Beginning or Ending Page Numbers Characters. When this happens, the ComboBoxNumberFieldDigits needs to be automatically increased to the size of the Beginning or Ending Page Number characters, whichever is greatest.
            TempString3 = Trim(MaskedTextBoxBeginningPageNumber.Text)
            ' If either box holds more digits than the chosen width, the width grows to fit. For
            ' example, a width of 3 with an ending box of 1200 becomes 4.
            If Len(TempString3) > NumberFieldDigits Then
                ComboBoxNumberFieldDigits.Text = Len(TempString3)
                NumberFieldDigits = Len(TempString3)
            End If
            TempString3 = Trim(MaskedTextBoxEndingPageNumber.Text)
            If Len(TempString3) > NumberFieldDigits Then
                ComboBoxNumberFieldDigits.Text = Len(TempString3)
                NumberFieldDigits = Len(TempString3)
            End If

            ' The cases in this Select Case statement test for the worst case
            '   condition and handle all cases less than those worst cases
            Select Case NumberFieldDigits
                ' Each case pads by magnitude. For example, with a width of 4, page 37 is below
                ' 100 but not below 10, so two zeros are added and the result is 0037.
                Case 2
                    If BeginningPageNumber < 10 Then
                        OutputString = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    End If
                Case 3
                    If BeginningPageNumber < 10 Then
                        OutputString = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    ElseIf BeginningPageNumber < 100 Then
                        OutputString = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    End If
                Case 4
                    If BeginningPageNumber < 10 Then
                        OutputString = TempString4 + "000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    ElseIf BeginningPageNumber < 100 Then
                        OutputString = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    ElseIf BeginningPageNumber < 1000 Then
                        OutputString = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    End If
                Case 5
                    If BeginningPageNumber < 10 Then
                        OutputString = TempString4 + "0000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    ElseIf BeginningPageNumber < 100 Then
                        OutputString = TempString4 + "000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    ElseIf BeginningPageNumber < 1000 Then
                        OutputString = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    ElseIf BeginningPageNumber < 10000 Then
                        OutputString = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    End If
                ' This case handles a width of 6 and also any width that grew past 6. It pads to
                ' six digits, so values of 100000 and above get no zeros.
                Case Else
                    ComboBoxNumberFieldDigits.Text = (Str(6))
                    If BeginningPageNumber < 10 Then
                        OutputString = TempString4 + "00000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    ElseIf BeginningPageNumber < 100 Then
                        OutputString = TempString4 + "0000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    ElseIf BeginningPageNumber < 1000 Then
                        OutputString = TempString4 + "000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    ElseIf BeginningPageNumber < 10000 Then
                        OutputString = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    ElseIf BeginningPageNumber < 100000 Then
                        OutputString = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    End If
            End Select
        End If

        TempString5 = TextBoxTextToFollowPageNumber.Text
        ' If TempString5 has any length and an underline then change
        'the underline to a space
        If Len(TempString5) > 0 Then
            TempString6 = TempString5.Replace("_", " ")
        Else
            TempString6 = ""
        End If

        ' The following text is always appended, in both the padded and the unpadded paths.
        OutputString += TempString6

    End Sub

    ''' <summary>
    ''' The letter counterpart of SetOutputString. It is called just before each label is measured
    ''' and drawn, so OutputString always matches the current BeginningPageLetterAsInteger.
    ''' </summary>
    Private Sub SetOutputStringLetters() ' no leading zeros for letters
        ' TempString4 and TempString6 are shared fields. They are cleared first so that an empty
        ' text box cannot carry text over from an earlier call.
        TempString4 = ""
        TempString3 = TextBoxTextToPrecedePageNumber.Text
        ' If TempString3 has any length and an underline then change
        'the underline to a space and copy the string to TempString4
        If Len(TempString3) > 0 Then
            TempString4 = TempString3.Replace("_", " ")
        End If

        TempString5 = TextBoxTextToFollowPageNumber.Text
        TempString6 = "" 'Clear TempString6
        ' If TempString5 has any length replace any underline with a space
        'and copy string to TempString6
        If Len(TempString5) > 0 Then
            TempString6 = TempString5.Replace("_", " ")
        End If

        ' Chr turns the stored character code back into the letter. For example, 66 becomes B.
        OutputString = TempString4 + Chr(BeginningPageLetterAsInteger) + TempString6

    End Sub

#End Region

End Class

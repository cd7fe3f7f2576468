Imports System.Drawing.Printing

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    'Label output and drawing

    'Alpha numeric labeling

#End Region

#Region "Subroutines"
    'This is so it only prints as many lables as you say along with both the alpha numeric and demographic labeling
    Private Sub PrintDocument4_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument4.PrintPage

        'Create Brush
        Dim SolidBrush1 = New SolidBrush(Drawbrushcolor)

        'Get FontHeight of user selected font.
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)

        'Determine margins.
        LeftMargin = e.PageSettings.HardMarginX
        ' The hard margins are subtracted from every position because, with the default origin,
        ' drawing starts at the corner of the printable area rather than the paper edge. They are
        ' Single values rounded into Integer fields and re-read for each page.
        TopMargin = e.PageSettings.HardMarginY

        '*****************************************************************************
        'Below:  This check is to determine if this is a single label and is linear.  This section prints ONE LABEL ONLY!
        '*********************************************************************************
        If BeginningPageNumber = EndingPageNumber Then

            'Get labels contents.
            SetOutputString()

            'Determine text width and height with selected font.
            TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
            TextWidth = TextSize.Width

            'Get pointf of label.
            Drawpoint.X = ((LabelColumnNumber * LabelsSpaceBetween) + ((LabelColumnNumber - 1) * LabelWidthInPixels) + ((LabelWidthInPixels - TextWidth) / 2)) - LeftMargin
            ' Y adds a fixed 50 offset, the heights of the rows above and half the cell height,
            ' then takes off half the font height and the hard top margin, so the text line sits
            ' on the cell's middle. Example: row 3, height 100 and font height 20 give 50 + 200 +
            ' 50 - 10 = 290 before the margin.
            Drawpoint.Y = 50 + ((LabelRowNumber - 1) * LabelHeightInPixels) + ((LabelHeightInPixels) / 2) - FontHeightPrinter / 2 - TopMargin

            'Draw to printer.
            e.Graphics.DrawString(OutputString, Drawfont, SolidBrush1, Drawpoint)

            'Increment number.
            Select Case IncreaseNumberFlag
                Case False
                    ' Counting down stops at 1. A step that would go below 1 lands on 1 and turns
                    ' the direction up. Example: at 2 with increment 3, 2 - 3 < 1, so the next
                    ' label is 1.
                    If Not ((BeginningPageNumber - PageNumberIncrement) < 1) Then
                        BeginningPageNumber = BeginningPageNumber - PageNumberIncrement
                    Else
                        BeginningPageNumber = 1
                        IncreaseNumberFlag = True
                    End If
                Case True
                    ' Counting up stops at 999999. A step past it lands on 999999 and turns the
                    ' direction down. Example: 999998 + 5 gives 999999.
                    If (BeginningPageNumber + PageNumberIncrement) <= 999999 Then
                        BeginningPageNumber = BeginningPageNumber + PageNumberIncrement
                    Else
                        BeginningPageNumber = 999999
                        IncreaseNumberFlag = False
                    End If
            End Select

            'Keep track of total number of labels.
            LabelNumber = LabelNumber + 1

            'Setup columns.
            If LabelNumber > LabelsPerPage Then
                LabelNumber = 1
            End If

            'Convert page number to string for masked textbox.
            TempString = Str(BeginningPageNumber)
            BeginningPageNumberAsString = Trim(TempString)
            MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString
            ' Both fields get the same value, so start stays equal to end and the next run takes
            ' this single-label path again for the following number.
            MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString

            'Print all pages in document.  
            e.HasMorePages = False

            SolidBrush1.Dispose()
            Exit Sub
            '*********************************************************************************
            'End of SINGLE PAGE Processing
            '*********************************************************************************
        End If

        '*********************************************************************************
        'Below: This section changes from flag to flag depending upon user direction.
        '*********************************************************************************
        ' Set Increase Flag.
        If BeginningPageNumber = EndingPageNumber Then

            '*********************************************************************************
            'Below: This section changes from flag to flag depending upon user direction.
            '*********************************************************************************

        ElseIf BeginningPageNumber < EndingPageNumber Then

            ' The flag records counting up unless one more step would pass 999999. The range loop
            ' does not read it, but it carries into the single-label and letter handlers.
            If (BeginningPageNumber + PageNumberIncrement) <= 999999 Then
                IncreaseNumberFlag = True
            Else
                IncreaseNumberFlag = False
            End If

            ' Fills the current sheet until it is full or the number passes the end. If the sheet
            ' filled first, HasMorePages asks for another page and this handler runs again with
            ' the saved number and position.
            While LabelNumber <= LabelsPerPage And BeginningPageNumber <= EndingPageNumber

                'Get labels contents.
                SetOutputString()

                'Determine text width and height with selected font.
                TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
                TextWidth = TextSize.Width

                'Get pointf of label.
                Drawpoint.X = ((LabelColumnNumber * LabelsSpaceBetween) + ((LabelColumnNumber - 1) * LabelWidthInPixels) + ((LabelWidthInPixels - TextWidth) / 2)) - LeftMargin
                Drawpoint.Y = 50 + ((LabelRowNumber - 1) * LabelHeightInPixels) + ((LabelHeightInPixels) / 2) - FontHeightPrinter / 2 - TopMargin

                'Draw to printer.
                e.Graphics.DrawString(OutputString, Drawfont, SolidBrush1, Drawpoint)

                'Get next label and setup.
                BeginningPageNumber = BeginningPageNumber + PageNumberIncrement

                'Convert pagenumber o string for masked textbox.
                TempString = Str(BeginningPageNumber)
                BeginningPageNumberAsString = Trim(TempString)
                MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString

                'Keep track of total number of labels.
                LabelNumber = LabelNumber + 1

                'Setup Columns.
                LabelColumnNumber = LabelColumnNumber + 1

                ' This document fills across a row first. After the last column, the next label
                ' starts the following row.
                If LabelColumnNumber > LabelColumns Then

                    LabelColumnNumber = 1
                    LabelRowNumber = LabelRowNumber + 1

                End If

                'End of loop.
            End While

            'Print remaining Pages according to flag.
            If BeginningPageNumber > EndingPageNumber Then

                'Check to see if printing ends on last label.
                If BeginningPageNumber > 999999 Then
                    ' Past 999999, both fields are pinned to 999999 and the direction is turned
                    ' down.
                    BeginningPageNumber = 999999
                    TempString = Str(BeginningPageNumber)
                    BeginningPageNumberAsString = Trim(TempString)
                    MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString
                    MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString
                    IncreaseNumberFlag = False

                End If

                'Print Current Page.
                e.HasMorePages = False

                ' The end field takes the next start value, so start and end match afterwards. The
                ' next run then prints that single number unless the end is edited. Example: 1 to
                ' 10 by 1 leaves both fields at 11.
                MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString

            Else

                'Print next Page.
                e.HasMorePages = True

            End If

            'Setup columns and rows.
            If LabelNumber > LabelsPerPage Then

                ' Position resets only when the sheet is full. Otherwise the loop stopped at the
                ' end number and the job is over. A run that ends part way keeps its cell, so the
                ' next run continues on the following cell.
                LabelNumber = 1
                LabelRowNumber = 1
                LabelColumnNumber = 1

            End If

            '*********************************************************************************
            'Below: This section changes from flag to flag depending upon user direction.
            '*********************************************************************************

        ElseIf BeginningPageNumber > EndingPageNumber Then

            'While Loop Commences: 
            'Print labels as needed.
            While LabelNumber <= LabelsPerPage And BeginningPageNumber >= EndingPageNumber

                'Get labels contents.
                SetOutputString()

                'Determine text width and height with selected font.
                TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
                TextWidth = TextSize.Width

                'Get pointf of label.
                Drawpoint.X = ((LabelColumnNumber * LabelsSpaceBetween) + ((LabelColumnNumber - 1) * LabelWidthInPixels) + ((LabelWidthInPixels - TextWidth) / 2)) - LeftMargin
                Drawpoint.Y = 50 + ((LabelRowNumber - 1) * LabelHeightInPixels) + ((LabelHeightInPixels) / 2) - FontHeightPrinter / 2 - TopMargin

                'Draw to printer.
                e.Graphics.DrawString(OutputString, Drawfont, SolidBrush1, Drawpoint)

                'Get Next Label And Setup.
                BeginningPageNumber = BeginningPageNumber - PageNumberIncrement

                'Convert pagenumer to string for masked textbox.
                TempString = Str(BeginningPageNumber)
                BeginningPageNumberAsString = Trim(TempString)
                MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString

                'Keep track of total number of labels.
                LabelNumber = LabelNumber + 1

                'Setup columns.
                LabelColumnNumber = LabelColumnNumber + 1

                If LabelColumnNumber > LabelColumns Then

                    LabelColumnNumber = 1
                    LabelRowNumber = LabelRowNumber + 1

                End If

                'End of loop.
            End While

            'Print remaining Pages according to flag.
            If BeginningPageNumber < EndingPageNumber Then

                'Check to see if printing ends on last label.
                If BeginningPageNumber < 1 Then

                    ' Below 1, both fields are pinned to 1 and the direction is turned up.
                    BeginningPageNumber = 1
                    TempString = Str(BeginningPageNumber)
                    BeginningPageNumberAsString = Trim(TempString)
                    MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString
                    MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString
                    IncreaseNumberFlag = True

                End If

                'Print Current Page.
                e.HasMorePages = False

                ' As in the ascending case, both fields now hold the next start value.
                MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString

            Else

                'Print next Page.
                e.HasMorePages = True
            End If

            'Setup columns and rows.
            If LabelNumber > LabelsPerPage Then

                LabelNumber = 1
                LabelRowNumber = 1
                LabelColumnNumber = 1

            End If

        End If
        '*********************************************************************************
        'End of REGULAR PAGE Processing
        '*********************************************************************************
        SolidBrush1.Dispose()
    End Sub
    'This is so it only prints as many lables as you say along with both the alpha numeric and demographic labeling
    Private Sub PrintDocument10_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument10.PrintPage

        'Create Brush
        Dim SolidBrush1 = New SolidBrush(Drawbrushcolor)

        'Get FontHeight of user selected font.
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)

        'Determine margins.
        LeftMargin = e.PageSettings.HardMarginX
        TopMargin = e.PageSettings.HardMarginY

        '*********************************************************************************
        'Below:  This check is to determine if this is a single label and is linear.  This section prints ONE LABEL ONLY!
        '*********************************************************************************
        If BeginningPageNumber = EndingPageNumber Then

            'Get labels contents.
            SetOutputString()

            'Determine text width and height with selected font.
            TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
            TextWidth = TextSize.Width

            'Get pointf of label.
            Drawpoint.X = ((LabelColumnNumber * LabelsSpaceBetween) + ((LabelColumnNumber - 1) * LabelWidthInPixels) + ((LabelWidthInPixels - TextWidth) / 2)) - LeftMargin
            Drawpoint.Y = 50 + ((LabelRowNumber - 1) * LabelHeightInPixels) + ((LabelHeightInPixels) / 2) - FontHeightPrinter / 2 - TopMargin

            'Draw to printer.
            e.Graphics.DrawString(OutputString, Drawfont, SolidBrush1, Drawpoint)

            'Increment number.
            Select Case IncreaseNumberFlag
                Case False
                    If Not ((BeginningPageNumber - PageNumberIncrement) < 1) Then
                        BeginningPageNumber = BeginningPageNumber - PageNumberIncrement
                    Else
                        BeginningPageNumber = 1
                        IncreaseNumberFlag = True
                    End If
                Case True
                    If (BeginningPageNumber + PageNumberIncrement) <= 999999 Then
                        BeginningPageNumber = BeginningPageNumber + PageNumberIncrement
                    Else
                        BeginningPageNumber = 999999
                        IncreaseNumberFlag = False
                    End If
            End Select

            'Keep track of total number of labels.
            LabelNumber = LabelNumber + 1

            'Setup columns.
            If LabelNumber > LabelsPerPage Then
                LabelNumber = 1
            End If

            'Convert page number to string for masked textbox.
            TempString = Str(BeginningPageNumber)
            BeginningPageNumberAsString = Trim(TempString)
            MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString
            MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString

            'Print all pages in document.  
            e.HasMorePages = False

            SolidBrush1.Dispose()
            Exit Sub
            '*********************************************************************************
            'End of SINGLE PAGE Processing
            '*********************************************************************************
        End If

        '*********************************************************************************
        'Below: This section changes from flag to flag depending upon user direction.
        '*********************************************************************************
        ' Set Increase Flag.
        If BeginningPageNumber = EndingPageNumber Then

            '*********************************************************************************
            'Below: This section changes from flag to flag depending upon user direction.
            '*********************************************************************************

        ElseIf BeginningPageNumber < EndingPageNumber Then

            ' Same range rules as PrintDocument4; only the fill order differs.
            If (BeginningPageNumber + PageNumberIncrement) <= 999999 Then
                IncreaseNumberFlag = True
            Else
                IncreaseNumberFlag = False
            End If

            While LabelNumber <= LabelsPerPage And BeginningPageNumber <= EndingPageNumber

                'Get labels contents.
                SetOutputString()

                'Determine text width and height with selected font.
                TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
                TextWidth = TextSize.Width

                'Get pointf of label.
                Drawpoint.X = ((LabelColumnNumber * LabelsSpaceBetween) + ((LabelColumnNumber - 1) * LabelWidthInPixels) + ((LabelWidthInPixels - TextWidth) / 2)) - LeftMargin
                Drawpoint.Y = 50 + ((LabelRowNumber - 1) * LabelHeightInPixels) + ((LabelHeightInPixels) / 2) - FontHeightPrinter / 2 - TopMargin

                'Draw to printer.
                e.Graphics.DrawString(OutputString, Drawfont, SolidBrush1, Drawpoint)

                'Get next label and setup.
                BeginningPageNumber = BeginningPageNumber + PageNumberIncrement

                'Convert pagenumber to string for masked textbox.
                TempString = Str(BeginningPageNumber)
                BeginningPageNumberAsString = Trim(TempString)
                MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString

                'Keep track of total number of labels.
                LabelNumber = LabelNumber + 1

                'Setup Columns.
                LabelRowNumber = LabelRowNumber + 1

                ' This document fills down a column first. After the last row, the next label
                ' starts at the top of the next column.
                If LabelRowNumber > LabelRows Then

                    LabelRowNumber = 1
                    LabelColumnNumber = LabelColumnNumber + 1

                End If

                'End of loop.
            End While

            'Print remaining Pages according to flag.
            If BeginningPageNumber > EndingPageNumber Then

                'Check to see if printing ends on last label.
                If BeginningPageNumber > 999999 Then
                    BeginningPageNumber = 999999
                    TempString = Str(BeginningPageNumber)
                    BeginningPageNumberAsString = Trim(TempString)
                    MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString
                    MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString
                    IncreaseNumberFlag = False

                End If

                'Print Current Page.
                e.HasMorePages = False

                MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString

            Else

                'Print next Page.
                e.HasMorePages = True

            End If

            'Setup columns and rows.
            If LabelNumber > LabelsPerPage Then

                LabelNumber = 1
                LabelRowNumber = 1
                LabelColumnNumber = 1

            End If

            '*********************************************************************************
            'Below: This section changes from flag to flag depending upon user direction.
            '*********************************************************************************

        ElseIf BeginningPageNumber > EndingPageNumber Then

            'While Loop Commences: 
            'Print labels as needed.
            While LabelNumber <= LabelsPerPage And BeginningPageNumber >= EndingPageNumber

                'Get labels contents.
                SetOutputString()

                'Determine text width and height with selected font.
                TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
                TextWidth = TextSize.Width

                'Get pointf of label.
                Drawpoint.X = ((LabelColumnNumber * LabelsSpaceBetween) + ((LabelColumnNumber - 1) * LabelWidthInPixels) + ((LabelWidthInPixels - TextWidth) / 2)) - LeftMargin
                Drawpoint.Y = 50 + ((LabelRowNumber - 1) * LabelHeightInPixels) + ((LabelHeightInPixels) / 2) - FontHeightPrinter / 2 - TopMargin

                'Draw to printer.
                e.Graphics.DrawString(OutputString, Drawfont, SolidBrush1, Drawpoint)

                'Get Next Label And Setup.
                BeginningPageNumber = BeginningPageNumber - PageNumberIncrement

                'Convert pagenumer to string for masked textbox.
                TempString = Str(BeginningPageNumber)
                BeginningPageNumberAsString = Trim(TempString)
                MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString

                'Keep track of total number of labels.
                LabelNumber = LabelNumber + 1

                'Setup columns.
                LabelRowNumber = LabelRowNumber + 1

                If LabelRowNumber > LabelRows Then

                    LabelRowNumber = 1
                    LabelColumnNumber = LabelColumnNumber + 1

                End If

                'End of loop.
            End While

            'Print remaining Pages according to flag.
            If BeginningPageNumber < EndingPageNumber Then

                'Check to see if printing ends on last label.
                If BeginningPageNumber < 1 Then

                    BeginningPageNumber = 1
                    TempString = Str(BeginningPageNumber)
                    BeginningPageNumberAsString = Trim(TempString)
                    MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString
                    MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString
                    IncreaseNumberFlag = True

                End If

                'Print Current Page.
                e.HasMorePages = False

                MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString

            Else

                'Print next Page.
                e.HasMorePages = True
            End If

            'Setup columns and rows.
            If LabelNumber > LabelsPerPage Then

                LabelNumber = 1
                LabelRowNumber = 1
                LabelColumnNumber = 1

            End If
        End If
        '*********************************************************************************
        'End of REGULAR PAGE Processing
        '*********************************************************************************
        SolidBrush1.Dispose()
    End Sub
    ''' <summary>
    ''' Prints one label per page, counting down by the increment. It asks for another page until
    ''' the number falls below the end. Only descending ranges are handled here.
    ''' </summary>
    Private Sub PrintDocument5_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument5.PrintPage

        'Create Brush
        Dim SolidBrush1 = New SolidBrush(Drawbrushcolor)

        'Get FontHeight of user selected font.
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)

        'Determine margins.
        LeftMargin = e.PageSettings.HardMarginX
        TopMargin = e.PageSettings.HardMarginY

        'Get labels contents.
        SetOutputString()

        'Determine text width and height with selected font.
        TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
        TextWidth = TextSize.Width

        'Set Locations
        SetLocationNumbersXY()

        'Draw to printer.
        e.Graphics.DrawString(OutputString, Drawfont, SolidBrush1, Drawpoint)
        SolidBrush1.Dispose()

        'Get next label and setup.
        BeginningPageNumber = BeginningPageNumber - PageNumberIncrement

        'Convert pagenumer to string for masked textbox.
        TempString = Str(BeginningPageNumber)
        BeginningPageNumberAsString = Trim(TempString)
        MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString

        'Print remaining Pages according to flag.
        If EndingPageNumber > BeginningPageNumber Then

            'Check to see if printing ends on last label.
            If BeginningPageNumber < 1 Then

                ' The start field shows 1 and the direction turns up for the next run.
                MaskedTextBoxBeginningPageNumber.Text = "1"
                IncreaseNumberFlag = True

            End If

            'Print Current Page.
            MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
            ' The end field copies the start field, so the next run starts and ends on the same
            ' value.
            e.HasMorePages = False

        Else
            'Print next Page.
            e.HasMorePages = True
        End If

    End Sub
    ''' <summary>
    ''' Letters that bounce between the ends of the alphabet. HasMorePages is never set here, so it
    ''' stays False and each print job is one page holding one label.
    ''' </summary>
    Private Sub PrintDocument6_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument6.PrintPage

        'Create Brush
        Dim SolidBrush1 = New SolidBrush(Drawbrushcolor)

        'Get FontHeight of user selected font.
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)

        'Determine text width and height with selected font.
        TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
        TextWidth = TextSize.Width

        'Determine margins.
        LeftMargin = e.PageSettings.HardMarginX
        TopMargin = e.PageSettings.HardMarginY

        'Get pointf of label.
        Drawpoint.X = ((LabelColumnNumber * LabelsSpaceBetween) + ((LabelColumnNumber - 1) * LabelWidthInPixels) + ((LabelWidthInPixels - TextWidth) / 2)) - LeftMargin
        Drawpoint.Y = 50 + ((LabelRowNumber - 1) * LabelHeightInPixels) + ((LabelHeightInPixels) / 2) - FontHeightPrinter / 2 - TopMargin

        'Draw to printer.
        e.Graphics.DrawString(OutputString, Drawfont, SolidBrush1, Drawpoint)
        SolidBrush1.Dispose()

        'If upper case.
        Select Case BeginningPageLetterAsInteger

            'Check for end of alphabet and adjust increment flag.
            Case 65

                ' At either end of the alphabet the direction is forced, whatever the flag held: A
                ' and a always step up, Z and z always step down.
                IncreaseNumberFlag = True

                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement

                'Convert next pagenumber to next letter.
                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)

            Case 90
                IncreaseNumberFlag = False
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement

                'Convert next pagenumber to next letter.
                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)

                'If lower case.
            Case 97

                'Check for end of alphabet and adjust increment flag.
                IncreaseNumberFlag = True
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement

                'Convert next pagenumber to next letter.
                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)

            Case 122
                IncreaseNumberFlag = False
                BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement

                'Convert next pagenumber to next letter.
                MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)

            ' Inside the alphabet, the flag decides the direction.
            Case Else

                'Check direction of labels and increment or decrement appropriately.
                If IncreaseNumberFlag = True Then
                    BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement
                Else
                    BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement
                End If

        End Select

        ' The case of the end letter picks which alphabet range the new letter is clamped to. An
        ' end letter outside both ranges leaves the new letter unclamped.
        Select Case EndingPageLetterAsInteger

            Case 65 To 90

                'Make sure new numbers are correct and setup for upper case.

                If BeginningPageLetterAsInteger > 90 Then
                    ' Stepping past Z pins the letter to Z and turns the direction down. Example:
                    ' X (88) + 3 = 91, so the next label is Z.
                    BeginningPageLetterAsInteger = 90
                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)

                    'Raise flag.
                    IncreaseNumberFlag = False
                ElseIf BeginningPageLetterAsInteger < 65 Then
                    ' Stepping below A pins the letter to A and turns the direction up.
                    BeginningPageLetterAsInteger = 65

                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                    IncreaseNumberFlag = True

                Else

                    'Convert pagenumer to string for masked textbox.
                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)

                    'Print all Pages in the document.
                    Select Case IncreaseNumberFlag

                        ' Once the new letter has passed the end letter in the current direction,
                        ' the end field is made equal to the start field.
                        Case False
                            If BeginningPageLetterAsInteger < EndingPageLetterAsInteger Then
                                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                            End If

                        Case True
                            If BeginningPageLetterAsInteger > EndingPageLetterAsInteger Then
                                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                            End If

                    End Select

                End If

            Case 97 To 122

                'Setup for lower case.
                'Make sure new numbers are correct
                If BeginningPageLetterAsInteger > 122 Then
                    ' The lower-case clamp mirrors the upper-case one, and the end field is
                    ' rewritten with the unchanged end letter.
                    BeginningPageLetterAsInteger = 122
                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                    MaskedTextBoxEndingPageNumber.Text = Chr(EndingPageLetterAsInteger)

                    'Raise Flag.
                    IncreaseNumberFlag = False
                ElseIf BeginningPageLetterAsInteger < 97 Then
                    BeginningPageLetterAsInteger = 97

                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)
                    MaskedTextBoxEndingPageNumber.Text = Chr(EndingPageLetterAsInteger)

                    'Raise Flag.
                    IncreaseNumberFlag = True
                Else

                    'Convert pagenumber to string for masked textbox.
                    MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)

                    'Print all Pages in the document.
                    Select Case IncreaseNumberFlag
                        Case False

                            If BeginningPageLetterAsInteger < EndingPageLetterAsInteger Then
                                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                            End If

                        Case True
                            If BeginningPageLetterAsInteger > EndingPageLetterAsInteger Then
                                MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                            End If

                    End Select

                End If
        End Select

        'Keep track of total number of labels.
        LabelNumber = LabelNumber + 1

        'Setup columns.
        If LabelNumber > LabelsPerPage Then
            LabelNumber = 1
        End If

    End Sub
    ''' <summary>
    ''' Ascending letters, one label per page, until the letter passes the end letter.
    ''' </summary>
    Private Sub PrintDocument7_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument7.PrintPage

        'Create Brush
        Dim SolidBrush1 = New SolidBrush(Drawbrushcolor)

        'Get FontHeight of user selected font.
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)

        'Determine margins.
        LeftMargin = e.PageSettings.HardMarginX
        TopMargin = e.PageSettings.HardMarginY

        'Get labels contents. Note the different suboutine!!!
        SetOutputStringLetters()

        'Determine text width and height with selected font.
        TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
        TextWidth = TextSize.Width

        'Set Locations
        SetLocationLettersXY()

        'Draw to printer.
        e.Graphics.DrawString(OutputString, Drawfont, SolidBrush1, Drawpoint)
        SolidBrush1.Dispose()

        'Get next label and setup.
        BeginningPageLetterAsInteger = BeginningPageLetterAsInteger + PageNumberIncrement

        'Convert next pagenumber to next letter.
        MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)

        'Print remaining Pages according to flag.
        If BeginningPageLetterAsInteger > EndingPageLetterAsInteger Then

            'Print Current Page.
            e.HasMorePages = False

            'Check and if needed usurp last label letter to end of alphabet.
            Select Case EndingPageLetterAsInteger

                ' The counter may step past the alphabet. In that case the start field shows Z
                ' rather than the character after it. Example: X to Z by 2 prints X and Z, then 92
                ' > 90 stops and the field shows Z.
                Case 65 To 90
                    If BeginningPageLetterAsInteger > 90 Then
                        MaskedTextBoxBeginningPageNumber.Text = "Z"
                    End If

                Case 97 To 122
                    If BeginningPageLetterAsInteger > 122 Then
                        MaskedTextBoxBeginningPageNumber.Text = "z"
                    End If

            End Select

            ' Start and end fields match after the run.
            MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text

        Else
            'Print next Page.
            e.HasMorePages = True

        End If
    End Sub
    ''' <summary>
    ''' Descending letters, one label per page, until the letter drops below the end letter.
    ''' </summary>
    Private Sub PrintDocument8_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument8.PrintPage
        'Create Brush
        Dim SolidBrush1 = New SolidBrush(Drawbrushcolor)

        'Get FontHeight of user selected font.
        FontHeightPrinter = Drawfont.GetHeight(e.Graphics)

        'Determine margins.
        LeftMargin = e.PageSettings.HardMarginX
        TopMargin = e.PageSettings.HardMarginY

        'Get labels contents. Note the different suboutine!!!
        SetOutputStringLetters()

        'Determine text width and height with selected font.
        TextSize = TextRenderer.MeasureText(OutputString, Drawfont)
        TextWidth = TextSize.Width

        'Set Locations
        SetLocationLettersXY()

        'Draw to printer.
        e.Graphics.DrawString(OutputString, Drawfont, SolidBrush1, Drawpoint)
        SolidBrush1.Dispose()

        'Get next label and setup.
        BeginningPageLetterAsInteger = BeginningPageLetterAsInteger - PageNumberIncrement

        'Convert next pagenumber to next letter.
        MaskedTextBoxBeginningPageNumber.Text = Chr(BeginningPageLetterAsInteger)

        'Print remaining Pages according to flag.
        If BeginningPageLetterAsInteger < EndingPageLetterAsInteger Then

            'Print Current Page.
            e.HasMorePages = False

            'Check and if needed usurp last label letter to beginning of alphabet.
            Select Case EndingPageLetterAsInteger

                ' Example: C to A by 2 prints C and A, then 63 < 65 stops and the start field
                ' shows A.
                Case 65 To 90
                    If BeginningPageLetterAsInteger < 65 Then
                        MaskedTextBoxBeginningPageNumber.Text = "A"
                    End If

                Case 97 To 122
                    If BeginningPageLetterAsInteger < 97 Then
                        MaskedTextBoxBeginningPageNumber.Text = "a"
                    End If

            End Select

            MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
        Else
            'Print next Page.
            e.HasMorePages = True

        End If
    End Sub
#End Region

End Class

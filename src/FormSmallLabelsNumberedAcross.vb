''' <summary>
''' Dialog for picking the label where printing starts on a sheet of eighty labels, four across and
''' twenty down. The number is handed back to FormMain only when Print passes both checks.
''' </summary>
Public Class FormSmallLabelsNumberedAcross

    ''' <summary>
    ''' Holds the last parsed start number, 1 to 80 once accepted. It starts at 1 to match the
    ''' initial text of MaskedTextBox1.
    ''' </summary>
    Dim BeginningLabelNumber As Integer = 1
    ''' <summary>
    ''' True while the typed text has parsed to an integer. The range check below runs only when it
    ''' is True.
    ''' </summary>
    Dim ContinueFlag As Boolean = True

    ''' <summary>
    ''' Cancel writes nothing to FormMain, so whatever start number it already held stays in place.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Returning Cancel lets the code that opened this dialog tell a dismissal apart from an
        ' accepted number, since OK is set only in the success branch of the Print handler.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' Neither field is touched on this path. A number parsed by an earlier Print click that
        ' failed the range check stays in BeginningLabelNumber, but it is never passed to
        ' FormMain.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Accepts the choice only if the text converts to an integer and falls in 1 to 80. Otherwise
    ''' it shows an error and leaves the dialog open so the user can correct it.
    ''' </summary>
    Private Sub ButtonPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        ' The flag is reset on every click. Without this, one failed parse would block every later
        ' attempt in the same dialog.
        ContinueFlag = True
        ' Only the conversion sits inside the Try, so the handler catches conversion failures
        ' alone. The message box calls and the write to FormMain below lie outside it and are not
        ' covered.
        Try
            ' The mask "00" admits digits only, so the text is empty, one digit or two digits. An
            ' empty field makes CInt throw, which the handler below reports as an invalid number.
            BeginningLabelNumber = CInt(MaskedTextBox1.Text)
        Catch ex As Exception
            ' When CInt throws, the assignment above never completes, so BeginningLabelNumber
            ' keeps its starting value or the one from an earlier click. DialogResult is not set
            ' here, so the dialog stays open with the bad text still in the field.
            MessageBox.Show("ERROR - Invalid Label Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ' Clearing the flag keeps that stale value out of the range check. For example, click
            ' box 12, press Print with a bad range elsewhere, then clear the field.
            ' BeginningLabelNumber still holds 12, and without this line the empty entry would
            ' pass as label 12.
            ContinueFlag = False
        End Try
        ' The range check and the hand-off both sit under this test, so a failed parse can neither
        ' show a second message nor set OK.
        If ContinueFlag = True Then
            ' Two digits allow 0 to 99, so this check is what rejects 0, "00" and 81 to 99. For
            ' example, "85" converts to 85 and is refused here.
            If BeginningLabelNumber < 1 Or BeginningLabelNumber > 80 Then
                ' This branch shows the message and does nothing else. The dialog stays open,
                ' DialogResult is untouched, and the out-of-range text is left in the field for
                ' the user to edit or to replace with a box click.
                MessageBox.Show("ERROR - Label Number Must Be Within Range Of 1 To 80", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Else
                ' DialogResult is set only on this path, so the caller sees OK only for a number
                ' that passed both checks.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                ' The text is passed on exactly as entered rather than as the parsed integer. A
                ' typed "05" therefore arrives at FormMain as "05", not "5".
                FormMain.MaskedTextBoxInchesFromBottom.Text = MaskedTextBox1.Text
                ' FormMain's field is written before the close, so the new value is already in
                ' place when the caller regains control and sees OK. Because this is the only
                ' Close on the success path, the dialog never ends with OK unless FormMain has
                ' been updated.
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each label box sets the entry field to its own number. Box N sits at row (N-1)\4+1 and
    ''' column (N-1) Mod 4+1; for example, box 10 is in row 3, column 2. Clicking only fills the
    ''' field. Checking still happens when Print is pressed, and every value set here is already
    ''' within 1 to 80.
    ''' </summary>
    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        ' Box 1 is row 1, column 1, the top-left label. Its text "1" converts to 1, the lowest
        ' value the range check admits.
        MaskedTextBox1.Text = "1"
    End Sub
    ''' <summary>
    ''' Box 2 gives (2-1)\4+1 = 1 and (2-1) Mod 4+1 = 2, so it is the second label of the first row.
    ''' </summary>
    Private Sub TextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.Click
        MaskedTextBox1.Text = "2"
    End Sub
    Private Sub TextBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.Click
        MaskedTextBox1.Text = "3"
    End Sub
    ''' <summary>
    ''' Box 4 ends the first row: (4-1)\4+1 is 1 and (4-1) Mod 4+1 is 4, so the next box wraps to
    ''' the following row.
    ''' </summary>
    Private Sub TextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Click
        MaskedTextBox1.Text = "4"
    End Sub
    ''' <summary>
    ''' Box 5 starts row 2, since 4\4+1 is 2 and 4 Mod 4+1 is 1. Every fourth box after it, such as
    ''' 9, 13 and 17, also starts a row.
    ''' </summary>
    Private Sub TextBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.Click
        MaskedTextBox1.Text = "5"
    End Sub
    Private Sub TextBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.Click
        MaskedTextBox1.Text = "6"
    End Sub
    Private Sub TextBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.Click
        MaskedTextBox1.Text = "7"
    End Sub
    Private Sub TextBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.Click
        MaskedTextBox1.Text = "8"
    End Sub
    ''' <summary>
    ''' Box 9 works out to 8\4+1 = 3 and 8 Mod 4+1 = 1, the first label of row 3.
    ''' </summary>
    Private Sub TextBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.Click
        MaskedTextBox1.Text = "9"
    End Sub
    Private Sub TextBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.Click
        ' "10" is the first value that fills both digit positions. Boxes 1 to 9 hand over
        ' one-digit text, which CInt converts just the same, so the Print handler treats "7" and
        ' "07" alike when it parses them.
        MaskedTextBox1.Text = "10"
    End Sub
    Private Sub TextBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.Click
        MaskedTextBox1.Text = "11"
    End Sub
    Private Sub TextBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.Click
        MaskedTextBox1.Text = "12"
    End Sub
    Private Sub TextBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.Click
        MaskedTextBox1.Text = "13"
    End Sub
    Private Sub TextBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.Click
        MaskedTextBox1.Text = "14"
    End Sub
    Private Sub TextBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.Click
        MaskedTextBox1.Text = "15"
    End Sub
    Private Sub TextBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.Click
        MaskedTextBox1.Text = "16"
    End Sub
    Private Sub TextBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.Click
        MaskedTextBox1.Text = "17"
    End Sub
    ''' <summary>
    ''' Box 18 gives 17\4+1 = 5 and 17 Mod 4+1 = 2, so it is the second label in row 5.
    ''' </summary>
    Private Sub TextBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.Click
        MaskedTextBox1.Text = "18"
    End Sub
    Private Sub TextBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.Click
        MaskedTextBox1.Text = "19"
    End Sub
    Private Sub TextBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.Click
        MaskedTextBox1.Text = "20"
    End Sub
    Private Sub TextBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.Click
        MaskedTextBox1.Text = "21"
    End Sub
    Private Sub TextBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.Click
        MaskedTextBox1.Text = "22"
    End Sub
    Private Sub TextBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.Click
        ' Box 23 is at row 22\4+1 = 6, column 22 Mod 4+1 = 3.
        MaskedTextBox1.Text = "23"
    End Sub
    Private Sub TextBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.Click
        MaskedTextBox1.Text = "24"
    End Sub
    Private Sub TextBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.Click
        MaskedTextBox1.Text = "25"
    End Sub
    Private Sub TextBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.Click
        MaskedTextBox1.Text = "26"
    End Sub
    Private Sub TextBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.Click
        MaskedTextBox1.Text = "27"
    End Sub
    Private Sub TextBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.Click
        MaskedTextBox1.Text = "28"
    End Sub
    ''' <summary>
    ''' Box 29 is 28\4+1 = 8 and 28 Mod 4+1 = 1, the first label of row 8.
    ''' </summary>
    Private Sub TextBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.Click
        MaskedTextBox1.Text = "29"
    End Sub
    Private Sub TextBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.Click
        MaskedTextBox1.Text = "30"
    End Sub
    Private Sub TextBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.Click
        MaskedTextBox1.Text = "31"
    End Sub
    Private Sub TextBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.Click
        MaskedTextBox1.Text = "32"
    End Sub
    Private Sub TextBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.Click
        MaskedTextBox1.Text = "33"
    End Sub
    Private Sub TextBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.Click
        MaskedTextBox1.Text = "34"
    End Sub
    Private Sub TextBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.Click
        MaskedTextBox1.Text = "35"
    End Sub
    Private Sub TextBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.Click
        MaskedTextBox1.Text = "36"
    End Sub
    Private Sub TextBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.Click
        MaskedTextBox1.Text = "37"
    End Sub
    Private Sub TextBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.Click
        MaskedTextBox1.Text = "38"
    End Sub
    Private Sub TextBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.Click
        MaskedTextBox1.Text = "39"
    End Sub
    ''' <summary>
    ''' Box 40 falls at row 39\4+1 = 10, column 39 Mod 4+1 = 4. It closes the tenth row, so it is
    ''' the last label on the upper half of the sheet.
    ''' </summary>
    Private Sub TextBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.Click
        MaskedTextBox1.Text = "40"
    End Sub
    ''' <summary>
    ''' Box 41 opens the lower half at row 40\4+1 = 11, column 40 Mod 4+1 = 1.
    ''' </summary>
    Private Sub TextBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.Click
        MaskedTextBox1.Text = "41"
    End Sub
    Private Sub TextBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.Click
        MaskedTextBox1.Text = "42"
    End Sub
    Private Sub TextBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.Click
        MaskedTextBox1.Text = "43"
    End Sub
    Private Sub TextBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.Click
        MaskedTextBox1.Text = "44"
    End Sub
    Private Sub TextBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.Click
        MaskedTextBox1.Text = "45"
    End Sub
    Private Sub TextBox46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.Click
        ' Box 46 gives 45\4+1 = 12 and 45 Mod 4+1 = 2, the second label in row 12.
        MaskedTextBox1.Text = "46"
    End Sub
    Private Sub TextBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.Click
        MaskedTextBox1.Text = "47"
    End Sub
    Private Sub TextBox48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.Click
        MaskedTextBox1.Text = "48"
    End Sub
    Private Sub TextBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.Click
        MaskedTextBox1.Text = "49"
    End Sub
    Private Sub TextBox50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.Click
        MaskedTextBox1.Text = "50"
    End Sub
    ''' <summary>
    ''' Box 51 works out to 50\4+1 = 13 and 50 Mod 4+1 = 3, the third label in row 13.
    ''' </summary>
    Private Sub TextBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.Click
        MaskedTextBox1.Text = "51"
    End Sub
    Private Sub TextBox52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.Click
        MaskedTextBox1.Text = "52"
    End Sub
    Private Sub TextBox53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.Click
        MaskedTextBox1.Text = "53"
    End Sub
    Private Sub TextBox54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.Click
        MaskedTextBox1.Text = "54"
    End Sub
    Private Sub TextBox55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.Click
        MaskedTextBox1.Text = "55"
    End Sub
    Private Sub TextBox56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.Click
        MaskedTextBox1.Text = "56"
    End Sub
    Private Sub TextBox57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.Click
        MaskedTextBox1.Text = "57"
    End Sub
    Private Sub TextBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.Click
        MaskedTextBox1.Text = "58"
    End Sub
    Private Sub TextBox59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.Click
        MaskedTextBox1.Text = "59"
    End Sub
    ''' <summary>
    ''' Box 60 is at row 59\4+1 = 15, column 59 Mod 4+1 = 4, the last label of row 15.
    ''' </summary>
    Private Sub TextBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox60.Click
        MaskedTextBox1.Text = "60"
    End Sub
    Private Sub TextBox61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.Click
        MaskedTextBox1.Text = "61"
    End Sub
    Private Sub TextBox62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.Click
        MaskedTextBox1.Text = "62"
    End Sub
    Private Sub TextBox63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.Click
        MaskedTextBox1.Text = "63"
    End Sub
    Private Sub TextBox64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.Click
        MaskedTextBox1.Text = "64"
    End Sub
    Private Sub TextBox65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox65.Click
        MaskedTextBox1.Text = "65"
    End Sub
    Private Sub TextBox66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox66.Click
        ' Box 66 gives 65\4+1 = 17 and 65 Mod 4+1 = 2.
        MaskedTextBox1.Text = "66"
    End Sub
    Private Sub TextBox67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.Click
        MaskedTextBox1.Text = "67"
    End Sub
    Private Sub TextBox68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox68.Click
        MaskedTextBox1.Text = "68"
    End Sub
    Private Sub TextBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69.Click
        MaskedTextBox1.Text = "69"
    End Sub
    ''' <summary>
    ''' Box 70 is 69\4+1 = 18 and 69 Mod 4+1 = 2, the second label in row 18.
    ''' </summary>
    Private Sub TextBox70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70.Click
        MaskedTextBox1.Text = "70"
    End Sub
    Private Sub TextBox71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.Click
        MaskedTextBox1.Text = "71"
    End Sub
    Private Sub TextBox72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.Click
        MaskedTextBox1.Text = "72"
    End Sub
    Private Sub TextBox73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73.Click
        MaskedTextBox1.Text = "73"
    End Sub
    Private Sub TextBox74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74.Click
        MaskedTextBox1.Text = "74"
    End Sub
    Private Sub TextBox75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.Click
        MaskedTextBox1.Text = "75"
    End Sub
    ''' <summary>
    ''' Box 76 closes row 19, since 75\4+1 is 19 and 75 Mod 4+1 is 4. Rows 19 and 20 together hold
    ''' boxes 73 to 80.
    ''' </summary>
    Private Sub TextBox76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.Click
        MaskedTextBox1.Text = "76"
    End Sub
    ''' <summary>
    ''' Box 77 begins the last row: 76\4+1 is 20 and 76 Mod 4+1 is 1.
    ''' </summary>
    Private Sub TextBox77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77.Click
        MaskedTextBox1.Text = "77"
    End Sub
    Private Sub TextBox78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox78.Click
        MaskedTextBox1.Text = "78"
    End Sub
    Private Sub TextBox79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox79.Click
        MaskedTextBox1.Text = "79"
    End Sub
    ''' <summary>
    ''' Box 80 is row 20, column 4, the bottom-right label. Its text "80" is the highest value the
    ''' range check in the Print handler accepts, so a box click on its own always yields a number
    ''' that passes both checks.
    ''' </summary>
    Private Sub TextBox80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox80.Click
        MaskedTextBox1.Text = "80"
    End Sub

    ''' <summary>
    ''' No setup runs when the form loads. The entry field opens with its designer text, and the two
    ''' fields start from their declared values of 1 and True.
    ''' </summary>
    Private Sub FormSmallLabelsNumberedAcross_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class

''' <summary>
''' Dialog for choosing the first label to print on a sheet of 80, laid out as four columns of 20
''' and numbered down each column. The result is OK only from Print with a number from 1 to 80, and
''' that path also copies the typed text to the main form's MaskedTextBoxInchesFromBottom. The
''' result is Cancel only from the Cancel button, which leaves the main form untouched.
''' </summary>
Public Class FormSmallLabelsNumberedDown

    '***************************************************************************************************
    '**************************************** Procedure State Variables ********************************
    '***************************************************************************************************
    Dim BeginningLabelNumber As Integer = 1
    ''' <summary>
    ''' Cleared only when the entry can't be converted. Each Print click sets it back to True first,
    ''' so one blank entry doesn't block later valid attempts.
    ''' </summary>
    Dim ContinueFlag As Boolean = True


    '***************************************************************************************************
    '**************************************** Cancel Button Click **************************************
    '***************************************************************************************************
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Set the DialogResult to Cancel so procedures that call this form will know that it was canceled.
        ' Make this the only way that the return on this dialog is Cancel so users don't just click the X
        ' and abort the program.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' The main form's control is not written on this path, so it keeps whatever value it had
        ' before the dialog opened.
        Me.Close()
    End Sub
    '***************************************************************************************************
    '**************************************** Print Button Click ***************************************
    '***************************************************************************************************
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        ' There is no way that this dialog will return anything other than Cancel or OK.

        ' Set Continue Flag to True so we can test it to see if code execution continues
        ContinueFlag = True

        ' Put the data into a variable
        Try
            ' The String from the mask is converted to Integer implicitly. The mask "00" takes at
            ' most two digits, so only 0 to 99 or an empty string can arrive here, and an empty
            ' string makes the conversion throw. A single digit such as "7", which is what the
            ' label clicks write, still converts because MaskCompleted is never checked.
            BeginningLabelNumber = MaskedTextBox1.Text
        Catch ex As Exception
            ' We would get here if the control were blank.
            MessageBox.Show("ERROR - Invalid Label Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ' When the conversion throws, BeginningLabelNumber still holds the value from an
            ' earlier click or its default of 1. Clearing the flag stops that stale value from
            ' passing the range check and closing the dialog with OK, and it avoids showing a
            ' second message box.
            ContinueFlag = False
        End Try

        ' Only a value that converted is range-checked here, because the failure path above has
        ' already shown its own message.
        If ContinueFlag = True Then

            ' Validate the value put into the MaskedTextBox1 to be within the range of 1 To 80
            If BeginningLabelNumber < 1 Or BeginningLabelNumber > 80 Then
                ' The dialog stays open and DialogResult is left alone, so the user can fix the
                ' entry and press Print again. For example, "85" or "00" pass the two-digit mask
                ' but give 85 or 0, and both end up here.
                MessageBox.Show("ERROR - Label Number Must Be Within Range Of 1 To 80", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

            Else
                ' The user should not be able to select this just by clicking on the 
                ' close control on the upper right corner because that would abort the print job.
                ' We set it to OK so the calling class knows what happened.
                Me.DialogResult = Windows.Forms.DialogResult.OK

                ' Also make the number put into MaskedTextBox1 here available for all to see in the Main form MaskedTextBoxInchesFromBottom control.
                FormMain.MaskedTextBoxInchesFromBottom.Text = MaskedTextBox1.Text

                ' Dispose of this form
                Me.Close()

            End If

        End If

    End Sub
    '***************************************************************************************************
    '**************************************** Clickable Label Positions ********************************
    '***************************************************************************************************

    Private Sub TextBox1_Click(sender As System.Object, e As System.EventArgs) Handles TextBox1.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "1"
    End Sub

    ''' <summary>
    ''' Each handler writes the number shown in its own TextBox. The read-only boxes are tied to
    ''' their numbers only by these literals, so moving or renumbering a box in the designer means
    ''' changing the matching handler too. Writing into MaskedTextBox1 lets clicked and typed
    ''' numbers go through the same Print validation.
    ''' </summary>
    Private Sub TextBox2_Click(sender As System.Object, e As System.EventArgs) Handles TextBox2.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "2"
    End Sub

    Private Sub TextBox3_Click(sender As System.Object, e As System.EventArgs) Handles TextBox3.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "3"
    End Sub

    Private Sub TextBox4_Click(sender As System.Object, e As System.EventArgs) Handles TextBox4.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "4"
    End Sub

    Private Sub TextBox5_Click(sender As System.Object, e As System.EventArgs) Handles TextBox5.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "5"
    End Sub

    Private Sub TextBox6_Click(sender As System.Object, e As System.EventArgs) Handles TextBox6.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "6"
    End Sub

    Private Sub TextBox7_Click(sender As System.Object, e As System.EventArgs) Handles TextBox7.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "7"
    End Sub

    Private Sub TextBox8_Click(sender As System.Object, e As System.EventArgs) Handles TextBox8.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "8"
    End Sub

    Private Sub TextBox9_Click(sender As System.Object, e As System.EventArgs) Handles TextBox9.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "9"
    End Sub

    Private Sub TextBox10_Click(sender As System.Object, e As System.EventArgs) Handles TextBox10.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "10"
    End Sub

    Private Sub TextBox11_Click(sender As System.Object, e As System.EventArgs) Handles TextBox11.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "11"
    End Sub

    Private Sub TextBox12_Click(sender As System.Object, e As System.EventArgs) Handles TextBox12.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "12"
    End Sub

    Private Sub TextBox13_Click(sender As System.Object, e As System.EventArgs) Handles TextBox13.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "13"
    End Sub

    Private Sub TextBox14_Click(sender As System.Object, e As System.EventArgs) Handles TextBox14.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "14"
    End Sub

    Private Sub TextBox15_Click(sender As System.Object, e As System.EventArgs) Handles TextBox15.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "15"
    End Sub

    Private Sub TextBox16_Click(sender As System.Object, e As System.EventArgs) Handles TextBox16.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "16"
    End Sub

    Private Sub TextBox17_Click(sender As System.Object, e As System.EventArgs) Handles TextBox17.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "17"
    End Sub

    Private Sub TextBox18_Click(sender As System.Object, e As System.EventArgs) Handles TextBox18.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "18"
    End Sub

    Private Sub TextBox19_Click(sender As System.Object, e As System.EventArgs) Handles TextBox19.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "19"
    End Sub

    Private Sub TextBox20_Click(sender As System.Object, e As System.EventArgs) Handles TextBox20.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "20"
    End Sub

    ''' <summary>
    ''' TextBox21 starts the second column, beside label 1, because numbering runs down a full
    ''' column of 20 before moving across.
    ''' </summary>
    Private Sub TextBox21_Click(sender As System.Object, e As System.EventArgs) Handles TextBox21.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "21"
    End Sub

    Private Sub TextBox22_Click(sender As System.Object, e As System.EventArgs) Handles TextBox22.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "22"
    End Sub

    Private Sub TextBox23_Click(sender As System.Object, e As System.EventArgs) Handles TextBox23.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "23"
    End Sub

    Private Sub TextBox24_Click(sender As System.Object, e As System.EventArgs) Handles TextBox24.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "24"
    End Sub

    Private Sub TextBox25_Click(sender As System.Object, e As System.EventArgs) Handles TextBox25.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "25"
    End Sub

    Private Sub TextBox26_Click(sender As System.Object, e As System.EventArgs) Handles TextBox26.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "26"
    End Sub

    Private Sub TextBox27_Click(sender As System.Object, e As System.EventArgs) Handles TextBox27.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "27"
    End Sub

    Private Sub TextBox28_Click(sender As System.Object, e As System.EventArgs) Handles TextBox28.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "28"
    End Sub

    Private Sub TextBox29_Click(sender As System.Object, e As System.EventArgs) Handles TextBox29.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "29"
    End Sub

    Private Sub TextBox30_Click(sender As System.Object, e As System.EventArgs) Handles TextBox30.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "30"
    End Sub

    Private Sub TextBox31_Click(sender As System.Object, e As System.EventArgs) Handles TextBox31.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "31"
    End Sub

    Private Sub TextBox32_Click(sender As System.Object, e As System.EventArgs) Handles TextBox32.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "32"
    End Sub

    Private Sub TextBox33_Click(sender As System.Object, e As System.EventArgs) Handles TextBox33.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "33"
    End Sub

    Private Sub TextBox34_Click(sender As System.Object, e As System.EventArgs) Handles TextBox34.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "34"
    End Sub

    Private Sub TextBox35_Click(sender As System.Object, e As System.EventArgs) Handles TextBox35.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "35"
    End Sub

    Private Sub TextBox36_Click(sender As System.Object, e As System.EventArgs) Handles TextBox36.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "36"
    End Sub

    Private Sub TextBox37_Click(sender As System.Object, e As System.EventArgs) Handles TextBox37.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "37"
    End Sub

    Private Sub TextBox38_Click(sender As System.Object, e As System.EventArgs) Handles TextBox38.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "38"
    End Sub

    Private Sub TextBox39_Click(sender As System.Object, e As System.EventArgs) Handles TextBox39.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "39"
    End Sub

    Private Sub TextBox40_Click(sender As System.Object, e As System.EventArgs) Handles TextBox40.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "40"
    End Sub

    ''' <summary>
    ''' Third column, labels 41 to 60.
    ''' </summary>
    Private Sub TextBox41_Click(sender As System.Object, e As System.EventArgs) Handles TextBox41.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "41"
    End Sub

    Private Sub TextBox42_Click(sender As System.Object, e As System.EventArgs) Handles TextBox42.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "42"
    End Sub

    Private Sub TextBox43_Click(sender As System.Object, e As System.EventArgs) Handles TextBox43.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "43"
    End Sub

    Private Sub TextBox44_Click(sender As System.Object, e As System.EventArgs) Handles TextBox44.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "44"
    End Sub

    Private Sub TextBox45_Click(sender As System.Object, e As System.EventArgs) Handles TextBox45.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "45"
    End Sub

    Private Sub TextBox46_Click(sender As System.Object, e As System.EventArgs) Handles TextBox46.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "46"
    End Sub

    Private Sub TextBox47_Click(sender As System.Object, e As System.EventArgs) Handles TextBox47.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "47"
    End Sub

    Private Sub TextBox48_Click(sender As System.Object, e As System.EventArgs) Handles TextBox48.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "48"
    End Sub

    Private Sub TextBox49_Click(sender As System.Object, e As System.EventArgs) Handles TextBox49.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "49"
    End Sub

    Private Sub TextBox50_Click(sender As System.Object, e As System.EventArgs) Handles TextBox50.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "50"
    End Sub

    Private Sub TextBox51_Click(sender As System.Object, e As System.EventArgs) Handles TextBox51.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "51"
    End Sub

    Private Sub TextBox52_Click(sender As System.Object, e As System.EventArgs) Handles TextBox52.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "52"
    End Sub

    Private Sub TextBox53_Click(sender As System.Object, e As System.EventArgs) Handles TextBox53.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "53"
    End Sub

    Private Sub TextBox54_Click(sender As System.Object, e As System.EventArgs) Handles TextBox54.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "54"
    End Sub

    Private Sub TextBox55_Click(sender As System.Object, e As System.EventArgs) Handles TextBox55.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "55"
    End Sub

    Private Sub TextBox56_Click(sender As System.Object, e As System.EventArgs) Handles TextBox56.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "56"
    End Sub

    Private Sub TextBox57_Click(sender As System.Object, e As System.EventArgs) Handles TextBox57.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "57"
    End Sub

    Private Sub TextBox58_Click(sender As System.Object, e As System.EventArgs) Handles TextBox58.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "58"
    End Sub

    Private Sub TextBox59_Click(sender As System.Object, e As System.EventArgs) Handles TextBox59.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "59"
    End Sub

    Private Sub TextBox60_Click(sender As System.Object, e As System.EventArgs) Handles TextBox60.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "60"
    End Sub

    ''' <summary>
    ''' Fourth and last column, labels 61 to 80.
    ''' </summary>
    Private Sub TextBox61_Click(sender As System.Object, e As System.EventArgs) Handles TextBox61.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "61"
    End Sub

    Private Sub TextBox62_Click(sender As System.Object, e As System.EventArgs) Handles TextBox62.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "62"
    End Sub

    Private Sub TextBox63_Click(sender As System.Object, e As System.EventArgs) Handles TextBox63.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "63"
    End Sub

    Private Sub TextBox64_Click(sender As System.Object, e As System.EventArgs) Handles TextBox64.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "64"
    End Sub

    Private Sub TextBox65_Click(sender As System.Object, e As System.EventArgs) Handles TextBox65.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "65"
    End Sub

    Private Sub TextBox66_Click(sender As System.Object, e As System.EventArgs) Handles TextBox66.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "66"
    End Sub

    Private Sub TextBox67_Click(sender As System.Object, e As System.EventArgs) Handles TextBox67.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "67"
    End Sub

    Private Sub TextBox68_Click(sender As System.Object, e As System.EventArgs) Handles TextBox68.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "68"
    End Sub

    Private Sub TextBox69_Click(sender As System.Object, e As System.EventArgs) Handles TextBox69.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "69"
    End Sub

    Private Sub TextBox70_Click(sender As System.Object, e As System.EventArgs) Handles TextBox70.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "70"
    End Sub

    Private Sub TextBox71_Click(sender As System.Object, e As System.EventArgs) Handles TextBox71.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "71"
    End Sub

    Private Sub TextBox72_Click(sender As System.Object, e As System.EventArgs) Handles TextBox72.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "72"
    End Sub

    Private Sub TextBox73_Click(sender As System.Object, e As System.EventArgs) Handles TextBox73.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "73"
    End Sub

    Private Sub TextBox74_Click(sender As System.Object, e As System.EventArgs) Handles TextBox74.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "74"
    End Sub

    Private Sub TextBox75_Click(sender As System.Object, e As System.EventArgs) Handles TextBox75.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "75"
    End Sub

    Private Sub TextBox76_Click(sender As System.Object, e As System.EventArgs) Handles TextBox76.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "76"
    End Sub

    Private Sub TextBox77_Click(sender As System.Object, e As System.EventArgs) Handles TextBox77.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "77"
    End Sub

    Private Sub TextBox78_Click(sender As System.Object, e As System.EventArgs) Handles TextBox78.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "78"
    End Sub

    Private Sub TextBox79_Click(sender As System.Object, e As System.EventArgs) Handles TextBox79.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "79"
    End Sub

    ''' <summary>
    ''' 80 is the last label on the sheet and the upper bound the Print handler accepts.
    ''' </summary>
    Private Sub TextBox80_Click(sender As System.Object, e As System.EventArgs) Handles TextBox80.Click
        ' add a Click event handler to each of the TextBoxes so individual locations can be selected with a mouse
        MaskedTextBox1.Text = "80"
    End Sub

    Private Sub TextBox21_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox21.TextChanged

    End Sub
End Class

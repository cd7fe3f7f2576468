''' <summary>
''' A dialog for choosing a starting label position from 1 to 30, either by typing into
''' MaskedTextBox1 or by clicking one of thirty text boxes that each fill in their own number. Print
''' parses and checks the entry, shows an error and leaves the dialog open when the entry is bad,
''' and otherwise sets DialogResult to OK, copies the text into FormMain's
''' MaskedTextBoxInchesFromBottom and closes. Cancel closes with DialogResult Cancel. The chosen
''' number leaves the dialog only through that FormMain text box, because BeginningLabelNumber is
''' never exposed outside the form.
''' </summary>
Public Class FormLargeLabelsNumberedDown

    ''' <summary>
    ''' Holds the parsed entry between the parse and the range check. It is overwritten before every
    ''' range check, and the check is skipped when parsing fails, so the initial value of 1 never
    ''' affects a result.
    ''' </summary>
    Dim BeginningLabelNumber As Integer = 1
    ''' <summary>
    ''' Decides whether the range check runs after the parse attempt.
    ''' </summary>
    Dim ContinueFlag As Boolean = True

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Cancel button clicked.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        ' Reset on each click so a failed parse on an earlier attempt does not block a later valid
        ' entry.
        ContinueFlag = True
        ' Attempt assignment to Integer.
        Try
            ' CInt turns "7" into 7, and empty or non-numeric text throws into the Catch below.
            ' Text such as "31" parses without error and is rejected by the range check instead.
            BeginningLabelNumber = CInt(MaskedTextBox1.Text)
        Catch ex As Exception
            ' If error occurs, handle it here.
            MessageBox.Show("ERROR - Invalid Label Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ' Skipping the range check means a bad entry produces only one error message, not a
            ' second range error based on a stale value.
            ContinueFlag = False
        End Try
        If ContinueFlag = True Then
            ' Worked limits: 0 and 31 fail, while 1 and 30 pass. Or evaluates both sides, which is
            ' harmless for two integer comparisons.
            If ((BeginningLabelNumber < 1) Or (BeginningLabelNumber > 30)) Then
                ' DialogResult is left unset and the form stays open, so the user can correct the
                ' entry and press Print again.
                MessageBox.Show("ERROR - Label Number Must Be Within Range Of 1 To 30", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Else
                Me.DialogResult = Windows.Forms.DialogResult.OK
                ' Copies the text as entered rather than the parsed BeginningLabelNumber, so the
                ' target box receives exactly what the user typed or what a click filled in.
                FormMain.MaskedTextBoxInchesFromBottom.Text = MaskedTextBox1.Text
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each of the thirty click handlers writes the number matching its control's suffix into
    ''' MaskedTextBox1. The value is only filled in here; it is not checked or submitted until Print
    ''' is clicked.
    ''' </summary>
    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        MaskedTextBox1.Text = "1"
    End Sub

    Private Sub TextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.Click
        MaskedTextBox1.Text = "2"
    End Sub

    Private Sub TextBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.Click
        MaskedTextBox1.Text = "3"
    End Sub

    Private Sub TextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Click
        MaskedTextBox1.Text = "4"
    End Sub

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

    Private Sub TextBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.Click
        MaskedTextBox1.Text = "9"
    End Sub

    Private Sub TextBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.Click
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

    Private Sub TextBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.Click
        MaskedTextBox1.Text = "29"
    End Sub

    Private Sub TextBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.Click
        MaskedTextBox1.Text = "30"
    End Sub

    ''' <summary>
    ''' No load-time setup runs, so the fields keep their declared initial values until Print is
    ''' first clicked.
    ''' </summary>
    Private Sub FormLargeLabelsNumberedDown_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Does nothing when TextBox25's text changes; clicks on TextBox25 are still handled by
    ''' TextBox25_Click above.
    ''' </summary>
    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged

    End Sub
End Class

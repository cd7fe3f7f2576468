''' <summary>
''' A dialog for choosing a starting label number from 1 to 30, either typed into MaskedTextBox1 or
''' picked by clicking one of thirty text boxes that each write their own number into it. Pressing
''' Print parses and range-checks that text. If the check passes, the text is copied into a box on
''' FormMain, the dialog result is set to OK and the form closes. Cancel closes the form with a
''' Cancel result. BeginningLabelNumber and ContinueFlag are only meaningful during a single Print
''' click, which sets both before reading them.
''' </summary>
Public Class FormLargeLabelsNumberedAcross
    ''' <summary>
    ''' Holds the parsed value of MaskedTextBox1 and is only read inside the Print handler, after
    ''' that handler has assigned it.
    ''' </summary>
    Dim BeginningLabelNumber As Integer = 1
    ''' <summary>
    ''' Records whether parsing succeeded, so that range checking and closing are skipped after a
    ''' bad entry.
    ''' </summary>
    Dim ContinueFlag As Boolean = True

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        ' The Cancel result lets the code that showed this dialog tell an abandoned choice from an
        ' accepted one.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click
        ' Reset on every click, so that one failed entry does not block a later corrected one.
        ContinueFlag = True

        Try
            ' The implicit String-to-Integer conversion turns "12" into 12, but empty or
            ' non-numeric text throws, and that exception is caught below.
            BeginningLabelNumber = MaskedTextBox1.Text
        Catch ex As Exception
            MessageBox.Show("ERROR - Invalid Label Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ContinueFlag = False
        End Try

        If ContinueFlag = True Then
            ' The bounds match the thirty clickable boxes, so 0 or 31 is rejected and the form
            ' stays open for correction.
            If BeginningLabelNumber < 1 Or BeginningLabelNumber > 30 Then
                MessageBox.Show("ERROR - Label Number Must Be Within Range Of 1 To 30", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Else
                DialogResult = System.Windows.Forms.DialogResult.OK
                ' The raw text is copied rather than the parsed integer, and it is written through
                ' the main form's default instance.
                FormMain.MaskedTextBoxInchesFromBottom.Text = MaskedTextBox1.Text
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each numbered box only fills MaskedTextBox1 with its own number and does no validation. The
    ''' user must still press Print, which then checks the value like a typed one.
    ''' </summary>
    Private Sub TextBox1_Click(sender As Object, e As EventArgs) Handles TextBox1.Click
        MaskedTextBox1.Text = "1"
    End Sub

    Private Sub TextBox2_Click(sender As Object, e As EventArgs) Handles TextBox2.Click
        MaskedTextBox1.Text = "2"
    End Sub

    Private Sub TextBox3_Click(sender As Object, e As EventArgs) Handles TextBox3.Click
        MaskedTextBox1.Text = "3"
    End Sub

    Private Sub TextBox4_Click(sender As Object, e As EventArgs) Handles TextBox4.Click
        MaskedTextBox1.Text = "4"
    End Sub

    Private Sub TextBox5_Click(sender As Object, e As EventArgs) Handles TextBox5.Click
        MaskedTextBox1.Text = "5"
    End Sub

    Private Sub TextBox6_Click(sender As Object, e As EventArgs) Handles TextBox6.Click
        MaskedTextBox1.Text = "6"
    End Sub

    Private Sub TextBox7_Click(sender As Object, e As EventArgs) Handles TextBox7.Click
        MaskedTextBox1.Text = "7"
    End Sub

    Private Sub TextBox8_Click(sender As Object, e As EventArgs) Handles TextBox8.Click
        MaskedTextBox1.Text = "8"
    End Sub

    Private Sub TextBox9_Click(sender As Object, e As EventArgs) Handles TextBox9.Click
        MaskedTextBox1.Text = "9"
    End Sub

    Private Sub TextBox10_Click(sender As Object, e As EventArgs) Handles TextBox10.Click
        MaskedTextBox1.Text = "10"
    End Sub

    Private Sub TextBox11_Click(sender As Object, e As EventArgs) Handles TextBox11.Click
        MaskedTextBox1.Text = "11"
    End Sub

    Private Sub TextBox12_Click(sender As Object, e As EventArgs) Handles TextBox12.Click
        MaskedTextBox1.Text = "12"
    End Sub

    Private Sub TextBox13_Click(sender As Object, e As EventArgs) Handles TextBox13.Click
        MaskedTextBox1.Text = "13"
    End Sub

    Private Sub TextBox14_Click(sender As Object, e As EventArgs) Handles TextBox14.Click
        MaskedTextBox1.Text = "14"
    End Sub

    Private Sub TextBox15_Click(sender As Object, e As EventArgs) Handles TextBox15.Click
        MaskedTextBox1.Text = "15"
    End Sub

    Private Sub TextBox16_Click(sender As Object, e As EventArgs) Handles TextBox16.Click
        MaskedTextBox1.Text = "16"
    End Sub

    Private Sub TextBox17_Click(sender As Object, e As EventArgs) Handles TextBox17.Click
        MaskedTextBox1.Text = "17"
    End Sub

    Private Sub TextBox18_Click(sender As Object, e As EventArgs) Handles TextBox18.Click
        MaskedTextBox1.Text = "18"
    End Sub

    Private Sub TextBox19_Click(sender As Object, e As EventArgs) Handles TextBox19.Click
        MaskedTextBox1.Text = "19"
    End Sub

    Private Sub TextBox20_Click(sender As Object, e As EventArgs) Handles TextBox20.Click
        MaskedTextBox1.Text = "20"
    End Sub

    Private Sub TextBox21_Click(sender As Object, e As EventArgs) Handles TextBox21.Click
        MaskedTextBox1.Text = "21"
    End Sub

    Private Sub TextBox22_Click(sender As Object, e As EventArgs) Handles TextBox22.Click
        MaskedTextBox1.Text = "22"
    End Sub

    Private Sub TextBox23_Click(sender As Object, e As EventArgs) Handles TextBox23.Click
        MaskedTextBox1.Text = "23"
    End Sub

    Private Sub TextBox24_Click(sender As Object, e As EventArgs) Handles TextBox24.Click
        MaskedTextBox1.Text = "24"
    End Sub

    Private Sub TextBox25_Click(sender As Object, e As EventArgs) Handles TextBox25.Click
        MaskedTextBox1.Text = "25"
    End Sub

    Private Sub TextBox26_Click(sender As Object, e As EventArgs) Handles TextBox26.Click
        MaskedTextBox1.Text = "26"
    End Sub

    Private Sub TextBox27_Click(sender As Object, e As EventArgs) Handles TextBox27.Click
        MaskedTextBox1.Text = "27"
    End Sub

    Private Sub TextBox28_Click(sender As Object, e As EventArgs) Handles TextBox28.Click
        MaskedTextBox1.Text = "28"
    End Sub

    Private Sub TextBox29_Click(sender As Object, e As EventArgs) Handles TextBox29.Click
        MaskedTextBox1.Text = "29"
    End Sub

    Private Sub TextBox30_Click(sender As Object, e As EventArgs) Handles TextBox30.Click
        ' The last box supplies 30, the upper bound accepted by the Print check.
        MaskedTextBox1.Text = "30"
    End Sub

    ''' <summary>
    ''' The Load handler does nothing, so BeginningLabelNumber keeps its initial value of 1 until
    ''' Print is clicked.
    ''' </summary>
    Private Sub FormLargeLabelsNumberedAcross_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class

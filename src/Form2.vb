''' <summary>
''' Reports the user's choice through DialogResult: Cancel closes with Cancel, while Edit returns
''' Yes when the remove-PDF option is checked, otherwise No after copying the spinner value into
''' FormMain's digit combo box.
''' </summary>
Public Class Form2

    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonEdit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEdit.Click
        If RadioButtonRemovePDFFileFromProject.Checked Then
            Me.DialogResult = DialogResult.Yes
        Else
            Me.DialogResult = DialogResult.No
            ' CInt rounds the Decimal value to the nearest whole number, halves going to even.
            Dim ShiftPositionValue As Integer = CInt(NumericUpDown1.Value)
            FormMain.ComboBoxNumberFieldDigits.Text = ShiftPositionValue
            NumericUpDown1.Value = 0
        End If
        Me.Close()
    End Sub
    
End Class

''' <summary>
''' Dialog whose answer is its DialogResult: Yes to remove the PDF file, No to send a shift to the
''' main form, Cancel to do neither.
''' </summary>
Public Class Form5

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonEdit_Click(sender As Object, e As EventArgs) Handles ButtonEdit.Click
        Dim Positions As Integer

        If RadioButtonRemovePDFFileFromProject.Checked = True Then
            Me.DialogResult = DialogResult.Yes
        Else
            Me.DialogResult = DialogResult.No
            ' Value is Decimal, so any fraction is rounded here.
            Positions = NumericUpDown1.Value
            ' The shift, from -20 to 20 as NumericUpDownText allows, goes back through the main form's control.
            FormMain.NumericUpDownText.Value = Positions
            ' Reset so a reshown instance starts at zero.
            NumericUpDown1.Value = 0
        End If

        Me.Close()
    End Sub
End Class

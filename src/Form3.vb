Option Explicit On
''' <summary>
''' Modal dialog for picking the label to start printing on, for the 1 x 2-5/8 sheet. It shows a
''' 30-cell grid of read-only text boxes, three per row, numbered left to right and then top to
''' bottom. The caller learns the outcome from DialogResult: OK when a number was accepted, Cancel
''' otherwise.
''' </summary>
Public Class Form3

    Dim BeginningLabelNumber As Integer = 1
    Dim ContinueFlag As Boolean = True

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Checks the starting label number and, if it is valid, hands it to the main form and closes
    ''' the dialog. A rejected value keeps the dialog open.
    ''' </summary>
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click

        Me.ContinueFlag = True
        Try
            Me.BeginningLabelNumber = CInt(Me.MaskedTextBox1.Text)
        Catch ex As Exception
            MessageBox.Show("ERROR - Invalid Label Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Me.ContinueFlag = False
        End Try

        If Me.ContinueFlag Then
            If Me.BeginningLabelNumber < 1 Or Me.BeginningLabelNumber > 30 Then
                MessageBox.Show("ERROR - Label Number Must Be Within Range Of 1 To 30", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Else
                Me.DialogResult = Windows.Forms.DialogResult.OK
                My.Forms.FormMain.MaskedTextBoxInchesFromBottom.Text = Me.MaskedTextBox1.Text
                Me.Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Every grid cell shows its own label number; a click puts that number into MaskedTextBox1.
    ''' </summary>
    Private Sub Cell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.MaskedTextBox1.Text = CType(sender, TextBox).Text

    End Sub

End Class

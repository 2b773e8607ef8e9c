Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the chosen PDF files to the project list in the order chosen. A cancelled dialog
    ''' changes nothing.
    ''' </summary>
    Private Sub AddPDFFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPDFFileButton.Click
        OpenFileDialog1.Title = "Add PDF Files to Project"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "pdf files (*.pdf)|*.pdf|All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ListBoxPDFFilesInProject.Items.AddRange(OpenFileDialog1.FileNames)
            ShowPDFFileCount()
        End If
    End Sub

    ''' <summary>
    ''' Opens Form5 for the double-clicked file: Yes removes it from the list; No moves it by the
    ''' shift that Form5 hands back through NumericUpDownText (negative is up), stopping at the
    ''' first or last place. NumericUpDownText gets back the value it had.
    ''' </summary>
    Private Sub ListBoxPDFFilesInProject_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxPDFFilesInProject.DoubleClick
        Dim Index As Integer = ListBoxPDFFilesInProject.SelectedIndex
        Dim TextIncrement As Decimal = NumericUpDownText.Value
        Dim FileName As Object

        If Index < 0 Then
            Exit Sub
        End If

        Select Case Form5.ShowDialog()
            Case DialogResult.Yes
                ListBoxPDFFilesInProject.Items.RemoveAt(Index)
            Case DialogResult.No
                FileName = ListBoxPDFFilesInProject.Items(Index)
                ListBoxPDFFilesInProject.Items.RemoveAt(Index)
                ListBoxPDFFilesInProject.Items.Insert(Math.Max(0, Math.Min(ListBoxPDFFilesInProject.Items.Count, Index + CInt(NumericUpDownText.Value))), FileName)
                NumericUpDownText.Value = TextIncrement
        End Select
        ShowPDFFileCount()
    End Sub

    Private Sub ShowPDFFileCount()
        If ListBoxPDFFilesInProject.Items.Count = 0 Then
            LabelPDFFileNumbering.Text = "PDF File Numbering - No Files In Project"
        Else
            LabelPDFFileNumbering.Text = "PDF File Numbering - " & ListBoxPDFFilesInProject.Items.Count & " Files In Project"
        End If
    End Sub

End Class

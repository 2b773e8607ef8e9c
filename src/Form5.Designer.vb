<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonEdit = New System.Windows.Forms.Button()
        Me.RadioButtonRemovePDFFileFromProject = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMoveFileUpOrDown = New System.Windows.Forms.RadioButton()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.LabelPositions = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(315, 204)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 0
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelPositions)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.RadioButtonMoveFileUpOrDown)
        Me.GroupBox1.Controls.Add(Me.RadioButtonRemovePDFFileFromProject)
        Me.GroupBox1.Location = New System.Drawing.Point(35, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 155)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'ButtonEdit
        '
        Me.ButtonEdit.Location = New System.Drawing.Point(195, 204)
        Me.ButtonEdit.Name = "ButtonEdit"
        Me.ButtonEdit.Size = New System.Drawing.Size(82, 23)
        Me.ButtonEdit.TabIndex = 2
        Me.ButtonEdit.Text = "Edit"
        Me.ButtonEdit.UseVisualStyleBackColor = True
        '
        'RadioButtonRemovePDFFileFromProject
        '
        Me.RadioButtonRemovePDFFileFromProject.AutoSize = True
        Me.RadioButtonRemovePDFFileFromProject.Location = New System.Drawing.Point(39, 49)
        Me.RadioButtonRemovePDFFileFromProject.Name = "RadioButtonRemovePDFFileFromProject"
        Me.RadioButtonRemovePDFFileFromProject.Size = New System.Drawing.Size(222, 21)
        Me.RadioButtonRemovePDFFileFromProject.TabIndex = 0
        Me.RadioButtonRemovePDFFileFromProject.TabStop = True
        Me.RadioButtonRemovePDFFileFromProject.Text = "Remove PDF File From Project"
        Me.RadioButtonRemovePDFFileFromProject.UseVisualStyleBackColor = True
        '
        'RadioButtonMoveFileUpOrDown
        '
        Me.RadioButtonMoveFileUpOrDown.AutoSize = True
        Me.RadioButtonMoveFileUpOrDown.Location = New System.Drawing.Point(39, 90)
        Me.RadioButtonMoveFileUpOrDown.Name = "RadioButtonMoveFileUpOrDown"
        Me.RadioButtonMoveFileUpOrDown.Size = New System.Drawing.Size(124, 21)
        Me.RadioButtonMoveFileUpOrDown.TabIndex = 1
        Me.RadioButtonMoveFileUpOrDown.TabStop = True
        Me.RadioButtonMoveFileUpOrDown.Text = "Move PDF File "
        Me.RadioButtonMoveFileUpOrDown.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(160, 90)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(44, 22)
        Me.NumericUpDown1.TabIndex = 2
        '
        'LabelPositions
        '
        Me.LabelPositions.AutoSize = True
        Me.LabelPositions.Location = New System.Drawing.Point(217, 92)
        Me.LabelPositions.Name = "LabelPositions"
        Me.LabelPositions.Size = New System.Drawing.Size(65, 17)
        Me.LabelPositions.TabIndex = 3
        Me.LabelPositions.Text = "Positions"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 255)
        Me.Controls.Add(Me.ButtonEdit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Name = "Form5"
        Me.Text = "Edit List of Project PDF Files"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonMoveFileUpOrDown As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRemovePDFFileFromProject As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonEdit As System.Windows.Forms.Button
    Friend WithEvents LabelPositions As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
End Class

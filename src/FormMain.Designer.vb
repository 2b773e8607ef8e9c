Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.LabelBeginningPageNumber = New System.Windows.Forms.Label()
        Me.LabelEndingPageNumber = New System.Windows.Forms.Label()
        Me.LabelTextToPrecedePageNumber = New System.Windows.Forms.Label()
        Me.ButtonPrintNext = New System.Windows.Forms.Button()
        Me.ButtonPrintAll = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ButtonSelectFont = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument8 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MaskedTextBoxBeginningPageNumber = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBoxEndingPageNumber = New System.Windows.Forms.MaskedTextBox()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.LabelInchesFromBottom = New System.Windows.Forms.Label()
        Me.GroupBoxHorizontalPositionText = New System.Windows.Forms.GroupBox()
        Me.RadioButtonLeftEdgeText = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRightEdgeText = New System.Windows.Forms.RadioButton()
        Me.LabelTextLocationIncrement = New System.Windows.Forms.Label()
        Me.RadioButtonRightMarginText = New System.Windows.Forms.RadioButton()
        Me.NumericUpDownText = New System.Windows.Forms.NumericUpDown()
        Me.RadioButtonMidRightText = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCenterText = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMidLeftText = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLeftMarginText = New System.Windows.Forms.RadioButton()
        Me.GroupBoxVerticalPosition = New System.Windows.Forms.GroupBox()
        Me.MaskedTextBoxInchesFromBottom = New System.Windows.Forms.MaskedTextBox()
        Me.CheckBoxLeadingZeros = New System.Windows.Forms.CheckBox()
        Me.GroupBoxPaperSize = New System.Windows.Forms.GroupBox()
        Me.RadioButtonLabels2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLabels1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaperSize2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaperSize1 = New System.Windows.Forms.RadioButton()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MergePDFFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EzBatesHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutEzBAtesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ListBoxPDFFilesInProject = New System.Windows.Forms.ListBox()
        Me.PrintDocument5 = New System.Drawing.Printing.PrintDocument()
        Me.TextBoxTextToPrecedePageNumber = New System.Windows.Forms.TextBox()
        Me.GroupBoxHorizontalPositionNumbers = New System.Windows.Forms.GroupBox()
        Me.LabelNumbersLocationIncrement = New System.Windows.Forms.Label()
        Me.RadioButtonRightEdgeNumbers = New System.Windows.Forms.RadioButton()
        Me.NumericUpDownNumbers = New System.Windows.Forms.NumericUpDown()
        Me.RadioButtonRightMarginNumbers = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMidRightNumbers = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCenterNumbers = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMidLeftNumbers = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLeftMarginNumbers = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLeftEdgeNumbers = New System.Windows.Forms.RadioButton()
        Me.PrintDocument6 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument7 = New System.Drawing.Printing.PrintDocument()
        Me.CheckBoxPageText = New System.Windows.Forms.CheckBox()
        Me.ComboBoxNumberFieldDigits = New System.Windows.Forms.ComboBox()
        Me.LabelDigitNumberField = New System.Windows.Forms.Label()
        Me.SavePDFButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.AddPDFFileButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LabelSaveProject = New System.Windows.Forms.Label()
        Me.LabelAddPDFFile = New System.Windows.Forms.Label()
        Me.LabelPDFFileNumbering = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelPrintAll = New System.Windows.Forms.Label()
        Me.LabelPrintNext = New System.Windows.Forms.Label()
        Me.LabelPaperandLabelNumbering = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.LabelOmitforPDFFiles = New System.Windows.Forms.Label()
        Me.GroupBoxHorizontalPositionText.SuspendLayout()
        CType(Me.NumericUpDownText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxVerticalPosition.SuspendLayout()
        Me.GroupBoxPaperSize.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBoxHorizontalPositionNumbers.SuspendLayout()
        CType(Me.NumericUpDownNumbers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelBeginningPageNumber
        '
        Me.LabelBeginningPageNumber.AutoSize = True
        Me.LabelBeginningPageNumber.Location = New System.Drawing.Point(9, 71)
        Me.LabelBeginningPageNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelBeginningPageNumber.Name = "LabelBeginningPageNumber"
        Me.LabelBeginningPageNumber.Size = New System.Drawing.Size(162, 17)
        Me.LabelBeginningPageNumber.TabIndex = 0
        Me.LabelBeginningPageNumber.Text = "Beginning Page Number"
        '
        'LabelEndingPageNumber
        '
        Me.LabelEndingPageNumber.AutoSize = True
        Me.LabelEndingPageNumber.Location = New System.Drawing.Point(10, 99)
        Me.LabelEndingPageNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelEndingPageNumber.Name = "LabelEndingPageNumber"
        Me.LabelEndingPageNumber.Size = New System.Drawing.Size(143, 17)
        Me.LabelEndingPageNumber.TabIndex = 1
        Me.LabelEndingPageNumber.Text = "Ending Page Number"
        '
        'LabelTextToPrecedePageNumber
        '
        Me.LabelTextToPrecedePageNumber.AutoSize = True
        Me.LabelTextToPrecedePageNumber.Location = New System.Drawing.Point(9, 131)
        Me.LabelTextToPrecedePageNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelTextToPrecedePageNumber.Name = "LabelTextToPrecedePageNumber"
        Me.LabelTextToPrecedePageNumber.Size = New System.Drawing.Size(69, 17)
        Me.LabelTextToPrecedePageNumber.TabIndex = 2
        Me.LabelTextToPrecedePageNumber.Text = "Text Field"
        '
        'ButtonPrintNext
        '
        Me.ButtonPrintNext.Location = New System.Drawing.Point(60, 295)
        Me.ButtonPrintNext.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonPrintNext.Name = "ButtonPrintNext"
        Me.ButtonPrintNext.Size = New System.Drawing.Size(79, 28)
        Me.ButtonPrintNext.TabIndex = 11
        Me.ButtonPrintNext.Text = "Print Next"
        Me.ButtonPrintNext.UseVisualStyleBackColor = True
        '
        'ButtonPrintAll
        '
        Me.ButtonPrintAll.Location = New System.Drawing.Point(60, 337)
        Me.ButtonPrintAll.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonPrintAll.Name = "ButtonPrintAll"
        Me.ButtonPrintAll.Size = New System.Drawing.Size(79, 28)
        Me.ButtonPrintAll.TabIndex = 12
        Me.ButtonPrintAll.Text = "Print All"
        Me.ButtonPrintAll.UseVisualStyleBackColor = True
        '
        'ButtonExit
        '
        Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonExit.Location = New System.Drawing.Point(1146, 12)
        Me.ButtonExit.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(94, 27)
        Me.ButtonExit.TabIndex = 18
        Me.ButtonExit.Text = "Exit"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'FontDialog1
        '
        Me.FontDialog1.Color = System.Drawing.SystemColors.ControlText
        Me.FontDialog1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.FontDialog1.ShowColor = True
        '
        'ButtonSelectFont
        '
        Me.ButtonSelectFont.Location = New System.Drawing.Point(13, 228)
        Me.ButtonSelectFont.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSelectFont.Name = "ButtonSelectFont"
        Me.ButtonSelectFont.Size = New System.Drawing.Size(127, 28)
        Me.ButtonSelectFont.TabIndex = 6
        Me.ButtonSelectFont.Text = "Change Font"
        Me.ButtonSelectFont.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument8
        Me.PrintDialog1.UseEXDialog = True
        '
        'MaskedTextBoxBeginningPageNumber
        '
        Me.HelpProvider1.SetHelpKeyword(Me.MaskedTextBoxBeginningPageNumber, "")
        Me.MaskedTextBoxBeginningPageNumber.Location = New System.Drawing.Point(180, 68)
        Me.MaskedTextBoxBeginningPageNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.MaskedTextBoxBeginningPageNumber.Mask = "000000"
        Me.MaskedTextBoxBeginningPageNumber.Name = "MaskedTextBoxBeginningPageNumber"
        Me.HelpProvider1.SetShowHelp(Me.MaskedTextBoxBeginningPageNumber, True)
        Me.MaskedTextBoxBeginningPageNumber.Size = New System.Drawing.Size(57, 22)
        Me.MaskedTextBoxBeginningPageNumber.TabIndex = 0
        Me.MaskedTextBoxBeginningPageNumber.Text = "1"
        '
        'MaskedTextBoxEndingPageNumber
        '
        Me.HelpProvider1.SetHelpKeyword(Me.MaskedTextBoxEndingPageNumber, "")
        Me.MaskedTextBoxEndingPageNumber.Location = New System.Drawing.Point(180, 96)
        Me.MaskedTextBoxEndingPageNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.MaskedTextBoxEndingPageNumber.Mask = "000000"
        Me.MaskedTextBoxEndingPageNumber.Name = "MaskedTextBoxEndingPageNumber"
        Me.HelpProvider1.SetShowHelp(Me.MaskedTextBoxEndingPageNumber, True)
        Me.MaskedTextBoxEndingPageNumber.Size = New System.Drawing.Size(57, 22)
        Me.MaskedTextBoxEndingPageNumber.TabIndex = 1
        '
        'LabelInchesFromBottom
        '
        Me.LabelInchesFromBottom.AutoSize = True
        Me.LabelInchesFromBottom.Location = New System.Drawing.Point(63, 25)
        Me.LabelInchesFromBottom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelInchesFromBottom.Name = "LabelInchesFromBottom"
        Me.LabelInchesFromBottom.Size = New System.Drawing.Size(286, 17)
        Me.LabelInchesFromBottom.TabIndex = 18
        Me.LabelInchesFromBottom.Text = "Inches From Bottom (Min = 0.0 Max = 10.56)"
        '
        'GroupBoxHorizontalPositionText
        '
        Me.GroupBoxHorizontalPositionText.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBoxHorizontalPositionText.Controls.Add(Me.RadioButtonLeftEdgeText)
        Me.GroupBoxHorizontalPositionText.Controls.Add(Me.RadioButtonRightEdgeText)
        Me.GroupBoxHorizontalPositionText.Controls.Add(Me.LabelTextLocationIncrement)
        Me.GroupBoxHorizontalPositionText.Controls.Add(Me.RadioButtonRightMarginText)
        Me.GroupBoxHorizontalPositionText.Controls.Add(Me.NumericUpDownText)
        Me.GroupBoxHorizontalPositionText.Controls.Add(Me.RadioButtonMidRightText)
        Me.GroupBoxHorizontalPositionText.Controls.Add(Me.RadioButtonCenterText)
        Me.GroupBoxHorizontalPositionText.Controls.Add(Me.RadioButtonMidLeftText)
        Me.GroupBoxHorizontalPositionText.Controls.Add(Me.RadioButtonLeftMarginText)
        Me.GroupBoxHorizontalPositionText.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxHorizontalPositionText.Location = New System.Drawing.Point(503, 71)
        Me.GroupBoxHorizontalPositionText.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxHorizontalPositionText.Name = "GroupBoxHorizontalPositionText"
        Me.GroupBoxHorizontalPositionText.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxHorizontalPositionText.Size = New System.Drawing.Size(325, 259)
        Me.GroupBoxHorizontalPositionText.TabIndex = 13
        Me.GroupBoxHorizontalPositionText.TabStop = False
        Me.GroupBoxHorizontalPositionText.Text = "Horizontal Position of Text"
        '
        'RadioButtonLeftEdgeText
        '
        Me.RadioButtonLeftEdgeText.AutoSize = True
        Me.RadioButtonLeftEdgeText.Location = New System.Drawing.Point(8, 21)
        Me.RadioButtonLeftEdgeText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonLeftEdgeText.Name = "RadioButtonLeftEdgeText"
        Me.RadioButtonLeftEdgeText.Size = New System.Drawing.Size(90, 21)
        Me.RadioButtonLeftEdgeText.TabIndex = 16
        Me.RadioButtonLeftEdgeText.Text = "Left Edge"
        Me.RadioButtonLeftEdgeText.UseVisualStyleBackColor = True
        '
        'RadioButtonRightEdgeText
        '
        Me.RadioButtonRightEdgeText.AutoSize = True
        Me.RadioButtonRightEdgeText.Location = New System.Drawing.Point(7, 191)
        Me.RadioButtonRightEdgeText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonRightEdgeText.Name = "RadioButtonRightEdgeText"
        Me.RadioButtonRightEdgeText.Size = New System.Drawing.Size(99, 21)
        Me.RadioButtonRightEdgeText.TabIndex = 22
        Me.RadioButtonRightEdgeText.Text = "Right Edge"
        Me.RadioButtonRightEdgeText.UseVisualStyleBackColor = True
        '
        'LabelTextLocationIncrement
        '
        Me.LabelTextLocationIncrement.AutoSize = True
        Me.LabelTextLocationIncrement.Location = New System.Drawing.Point(65, 227)
        Me.LabelTextLocationIncrement.Name = "LabelTextLocationIncrement"
        Me.LabelTextLocationIncrement.Size = New System.Drawing.Size(193, 17)
        Me.LabelTextLocationIncrement.TabIndex = 28
        Me.LabelTextLocationIncrement.Text = "Increment Left (-) or Right (+)"
        '
        'RadioButtonRightMarginText
        '
        Me.RadioButtonRightMarginText.AutoSize = True
        Me.RadioButtonRightMarginText.Checked = True
        Me.RadioButtonRightMarginText.Location = New System.Drawing.Point(8, 164)
        Me.RadioButtonRightMarginText.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonRightMarginText.Name = "RadioButtonRightMarginText"
        Me.RadioButtonRightMarginText.Size = New System.Drawing.Size(109, 21)
        Me.RadioButtonRightMarginText.TabIndex = 21
        Me.RadioButtonRightMarginText.TabStop = True
        Me.RadioButtonRightMarginText.Text = "Right Margin"
        Me.RadioButtonRightMarginText.UseVisualStyleBackColor = True
        '
        'NumericUpDownText
        '
        Me.NumericUpDownText.Location = New System.Drawing.Point(7, 225)
        Me.NumericUpDownText.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDownText.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownText.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownText.Name = "NumericUpDownText"
        Me.NumericUpDownText.Size = New System.Drawing.Size(52, 22)
        Me.NumericUpDownText.TabIndex = 23
        '
        'RadioButtonMidRightText
        '
        Me.RadioButtonMidRightText.AutoSize = True
        Me.RadioButtonMidRightText.Location = New System.Drawing.Point(8, 135)
        Me.RadioButtonMidRightText.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonMidRightText.Name = "RadioButtonMidRightText"
        Me.RadioButtonMidRightText.Size = New System.Drawing.Size(88, 21)
        Me.RadioButtonMidRightText.TabIndex = 20
        Me.RadioButtonMidRightText.Text = "Mid Right"
        Me.RadioButtonMidRightText.UseVisualStyleBackColor = True
        '
        'RadioButtonCenterText
        '
        Me.RadioButtonCenterText.AutoSize = True
        Me.RadioButtonCenterText.Location = New System.Drawing.Point(8, 106)
        Me.RadioButtonCenterText.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonCenterText.Name = "RadioButtonCenterText"
        Me.RadioButtonCenterText.Size = New System.Drawing.Size(71, 21)
        Me.RadioButtonCenterText.TabIndex = 19
        Me.RadioButtonCenterText.Text = "Center"
        Me.RadioButtonCenterText.UseVisualStyleBackColor = True
        '
        'RadioButtonMidLeftText
        '
        Me.RadioButtonMidLeftText.AutoSize = True
        Me.RadioButtonMidLeftText.Location = New System.Drawing.Point(8, 77)
        Me.RadioButtonMidLeftText.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonMidLeftText.Name = "RadioButtonMidLeftText"
        Me.RadioButtonMidLeftText.Size = New System.Drawing.Size(79, 21)
        Me.RadioButtonMidLeftText.TabIndex = 18
        Me.RadioButtonMidLeftText.Text = "Mid Left"
        Me.RadioButtonMidLeftText.UseVisualStyleBackColor = True
        '
        'RadioButtonLeftMarginText
        '
        Me.RadioButtonLeftMarginText.AutoSize = True
        Me.RadioButtonLeftMarginText.Location = New System.Drawing.Point(8, 48)
        Me.RadioButtonLeftMarginText.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLeftMarginText.Name = "RadioButtonLeftMarginText"
        Me.RadioButtonLeftMarginText.Size = New System.Drawing.Size(100, 21)
        Me.RadioButtonLeftMarginText.TabIndex = 17
        Me.RadioButtonLeftMarginText.Text = "Left Margin"
        Me.RadioButtonLeftMarginText.UseVisualStyleBackColor = True
        '
        'GroupBoxVerticalPosition
        '
        Me.GroupBoxVerticalPosition.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBoxVerticalPosition.Controls.Add(Me.MaskedTextBoxInchesFromBottom)
        Me.GroupBoxVerticalPosition.Controls.Add(Me.LabelInchesFromBottom)
        Me.GroupBoxVerticalPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxVerticalPosition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxVerticalPosition.Location = New System.Drawing.Point(657, 10)
        Me.GroupBoxVerticalPosition.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxVerticalPosition.Name = "GroupBoxVerticalPosition"
        Me.GroupBoxVerticalPosition.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxVerticalPosition.Size = New System.Drawing.Size(366, 52)
        Me.GroupBoxVerticalPosition.TabIndex = 14
        Me.GroupBoxVerticalPosition.TabStop = False
        Me.GroupBoxVerticalPosition.Text = "Vertical Position of Text and Numbers"
        '
        'MaskedTextBoxInchesFromBottom
        '
        Me.MaskedTextBoxInchesFromBottom.Location = New System.Drawing.Point(8, 22)
        Me.MaskedTextBoxInchesFromBottom.Margin = New System.Windows.Forms.Padding(4)
        Me.MaskedTextBoxInchesFromBottom.Mask = "00.00"
        Me.MaskedTextBoxInchesFromBottom.Name = "MaskedTextBoxInchesFromBottom"
        Me.MaskedTextBoxInchesFromBottom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaskedTextBoxInchesFromBottom.Size = New System.Drawing.Size(47, 22)
        Me.MaskedTextBoxInchesFromBottom.TabIndex = 32
        Me.MaskedTextBoxInchesFromBottom.Text = "0010"
        '
        'CheckBoxLeadingZeros
        '
        Me.CheckBoxLeadingZeros.AutoSize = True
        Me.CheckBoxLeadingZeros.Location = New System.Drawing.Point(12, 161)
        Me.CheckBoxLeadingZeros.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxLeadingZeros.Name = "CheckBoxLeadingZeros"
        Me.CheckBoxLeadingZeros.Size = New System.Drawing.Size(186, 21)
        Me.CheckBoxLeadingZeros.TabIndex = 3
        Me.CheckBoxLeadingZeros.Text = "Insert Leading Zeros For"
        Me.CheckBoxLeadingZeros.UseVisualStyleBackColor = True
        '
        'GroupBoxPaperSize
        '
        Me.GroupBoxPaperSize.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBoxPaperSize.Controls.Add(Me.RadioButtonLabels2)
        Me.GroupBoxPaperSize.Controls.Add(Me.RadioButtonLabels1)
        Me.GroupBoxPaperSize.Controls.Add(Me.RadioButtonPaperSize2)
        Me.GroupBoxPaperSize.Controls.Add(Me.RadioButtonPaperSize1)
        Me.GroupBoxPaperSize.Location = New System.Drawing.Point(34, 42)
        Me.GroupBoxPaperSize.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxPaperSize.Name = "GroupBoxPaperSize"
        Me.GroupBoxPaperSize.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxPaperSize.Size = New System.Drawing.Size(340, 218)
        Me.GroupBoxPaperSize.TabIndex = 7
        Me.GroupBoxPaperSize.TabStop = False
        Me.GroupBoxPaperSize.Text = "Paper Or Label Size"
        '
        'RadioButtonLabels2
        '
        Me.RadioButtonLabels2.AutoSize = True
        Me.RadioButtonLabels2.Location = New System.Drawing.Point(8, 169)
        Me.RadioButtonLabels2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLabels2.Name = "RadioButtonLabels2"
        Me.RadioButtonLabels2.Size = New System.Drawing.Size(144, 21)
        Me.RadioButtonLabels2.TabIndex = 10
        Me.RadioButtonLabels2.TabStop = True
        Me.RadioButtonLabels2.Text = "Labels -- 1 x 2-5/8"
        Me.RadioButtonLabels2.UseVisualStyleBackColor = True
        '
        'RadioButtonLabels1
        '
        Me.RadioButtonLabels1.AutoSize = True
        Me.RadioButtonLabels1.Location = New System.Drawing.Point(8, 122)
        Me.RadioButtonLabels1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLabels1.Name = "RadioButtonLabels1"
        Me.RadioButtonLabels1.Size = New System.Drawing.Size(160, 21)
        Me.RadioButtonLabels1.TabIndex = 9
        Me.RadioButtonLabels1.TabStop = True
        Me.RadioButtonLabels1.Text = "Labels -- 1/2  x 1-3/4"
        Me.RadioButtonLabels1.UseVisualStyleBackColor = True
        '
        'RadioButtonPaperSize2
        '
        Me.RadioButtonPaperSize2.AutoSize = True
        Me.RadioButtonPaperSize2.Location = New System.Drawing.Point(9, 79)
        Me.RadioButtonPaperSize2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonPaperSize2.Name = "RadioButtonPaperSize2"
        Me.RadioButtonPaperSize2.Size = New System.Drawing.Size(152, 21)
        Me.RadioButtonPaperSize2.TabIndex = 8
        Me.RadioButtonPaperSize2.Text = "Paper -- 8-1/2  x 14"
        Me.RadioButtonPaperSize2.UseVisualStyleBackColor = True
        '
        'RadioButtonPaperSize1
        '
        Me.RadioButtonPaperSize1.AutoSize = True
        Me.RadioButtonPaperSize1.Checked = True
        Me.RadioButtonPaperSize1.Location = New System.Drawing.Point(9, 33)
        Me.RadioButtonPaperSize1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonPaperSize1.Name = "RadioButtonPaperSize1"
        Me.RadioButtonPaperSize1.Size = New System.Drawing.Size(152, 21)
        Me.RadioButtonPaperSize1.TabIndex = 7
        Me.RadioButtonPaperSize1.TabStop = True
        Me.RadioButtonPaperSize1.Text = "Paper -- 8-1/2  x 11"
        Me.RadioButtonPaperSize1.UseVisualStyleBackColor = True
        '
        'LabelCopyright
        '
        Me.LabelCopyright.AutoSize = True
        Me.LabelCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCopyright.Location = New System.Drawing.Point(1005, 719)
        Me.LabelCopyright.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(65, 16)
        Me.LabelCopyright.TabIndex = 19
        Me.LabelCopyright.Text = "Copyright"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem, Me.UsersGuideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1252, 28)
        Me.MenuStrip1.TabIndex = 20
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MergePDFFilesToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MergePDFFilesToolStripMenuItem
        '
        Me.MergePDFFilesToolStripMenuItem.Name = "MergePDFFilesToolStripMenuItem"
        Me.MergePDFFilesToolStripMenuItem.Size = New System.Drawing.Size(345, 24)
        Me.MergePDFFilesToolStripMenuItem.Text = "Save Clean Copy of Merged Project Files"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(345, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EzBatesHelpToolStripMenuItem, Me.AboutEzBAtesToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'EzBatesHelpToolStripMenuItem
        '
        Me.EzBatesHelpToolStripMenuItem.Name = "EzBatesHelpToolStripMenuItem"
        Me.EzBatesHelpToolStripMenuItem.Size = New System.Drawing.Size(176, 24)
        Me.EzBatesHelpToolStripMenuItem.Text = "ezBates help"
        '
        'AboutEzBAtesToolStripMenuItem
        '
        Me.AboutEzBAtesToolStripMenuItem.Name = "AboutEzBAtesToolStripMenuItem"
        Me.AboutEzBAtesToolStripMenuItem.Size = New System.Drawing.Size(176, 24)
        Me.AboutEzBAtesToolStripMenuItem.Text = "About ezBAtes"
        '
        'UsersGuideToolStripMenuItem
        '
        Me.UsersGuideToolStripMenuItem.Name = "UsersGuideToolStripMenuItem"
        Me.UsersGuideToolStripMenuItem.Size = New System.Drawing.Size(102, 24)
        Me.UsersGuideToolStripMenuItem.Text = "User's Guide"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "ezBatesHelp.htm"
        '
        'ListBoxPDFFilesInProject
        '
        Me.ListBoxPDFFilesInProject.FormattingEnabled = True
        Me.ListBoxPDFFilesInProject.HorizontalScrollbar = True
        Me.ListBoxPDFFilesInProject.ItemHeight = 16
        Me.ListBoxPDFFilesInProject.Location = New System.Drawing.Point(6, 29)
        Me.ListBoxPDFFilesInProject.Name = "ListBoxPDFFilesInProject"
        Me.ListBoxPDFFilesInProject.ScrollAlwaysVisible = True
        Me.HelpProvider1.SetShowHelp(Me.ListBoxPDFFilesInProject, True)
        Me.ListBoxPDFFilesInProject.Size = New System.Drawing.Size(776, 244)
        Me.ListBoxPDFFilesInProject.TabIndex = 13
        '
        'TextBoxTextToPrecedePageNumber
        '
        Me.TextBoxTextToPrecedePageNumber.Location = New System.Drawing.Point(86, 128)
        Me.TextBoxTextToPrecedePageNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxTextToPrecedePageNumber.Name = "TextBoxTextToPrecedePageNumber"
        Me.TextBoxTextToPrecedePageNumber.ReadOnly = True
        Me.TextBoxTextToPrecedePageNumber.Size = New System.Drawing.Size(301, 22)
        Me.TextBoxTextToPrecedePageNumber.TabIndex = 2
        Me.TextBoxTextToPrecedePageNumber.Text = "Demo_"
        '
        'GroupBoxHorizontalPositionNumbers
        '
        Me.GroupBoxHorizontalPositionNumbers.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBoxHorizontalPositionNumbers.Controls.Add(Me.LabelNumbersLocationIncrement)
        Me.GroupBoxHorizontalPositionNumbers.Controls.Add(Me.RadioButtonRightEdgeNumbers)
        Me.GroupBoxHorizontalPositionNumbers.Controls.Add(Me.NumericUpDownNumbers)
        Me.GroupBoxHorizontalPositionNumbers.Controls.Add(Me.RadioButtonRightMarginNumbers)
        Me.GroupBoxHorizontalPositionNumbers.Controls.Add(Me.RadioButtonMidRightNumbers)
        Me.GroupBoxHorizontalPositionNumbers.Controls.Add(Me.RadioButtonCenterNumbers)
        Me.GroupBoxHorizontalPositionNumbers.Controls.Add(Me.RadioButtonMidLeftNumbers)
        Me.GroupBoxHorizontalPositionNumbers.Controls.Add(Me.RadioButtonLeftMarginNumbers)
        Me.GroupBoxHorizontalPositionNumbers.Controls.Add(Me.RadioButtonLeftEdgeNumbers)
        Me.GroupBoxHorizontalPositionNumbers.Location = New System.Drawing.Point(863, 68)
        Me.GroupBoxHorizontalPositionNumbers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBoxHorizontalPositionNumbers.Name = "GroupBoxHorizontalPositionNumbers"
        Me.GroupBoxHorizontalPositionNumbers.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBoxHorizontalPositionNumbers.Size = New System.Drawing.Size(319, 262)
        Me.GroupBoxHorizontalPositionNumbers.TabIndex = 15
        Me.GroupBoxHorizontalPositionNumbers.TabStop = False
        Me.GroupBoxHorizontalPositionNumbers.Text = "Horizontal Position of Numbers"
        '
        'LabelNumbersLocationIncrement
        '
        Me.LabelNumbersLocationIncrement.AutoSize = True
        Me.LabelNumbersLocationIncrement.Location = New System.Drawing.Point(69, 232)
        Me.LabelNumbersLocationIncrement.Name = "LabelNumbersLocationIncrement"
        Me.LabelNumbersLocationIncrement.Size = New System.Drawing.Size(193, 17)
        Me.LabelNumbersLocationIncrement.TabIndex = 30
        Me.LabelNumbersLocationIncrement.Text = "Increment Left (-) or Right (+)"
        '
        'RadioButtonRightEdgeNumbers
        '
        Me.RadioButtonRightEdgeNumbers.AutoSize = True
        Me.RadioButtonRightEdgeNumbers.Location = New System.Drawing.Point(6, 194)
        Me.RadioButtonRightEdgeNumbers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonRightEdgeNumbers.Name = "RadioButtonRightEdgeNumbers"
        Me.RadioButtonRightEdgeNumbers.Size = New System.Drawing.Size(99, 21)
        Me.RadioButtonRightEdgeNumbers.TabIndex = 30
        Me.RadioButtonRightEdgeNumbers.Text = "Right Edge"
        Me.RadioButtonRightEdgeNumbers.UseVisualStyleBackColor = True
        '
        'NumericUpDownNumbers
        '
        Me.NumericUpDownNumbers.Location = New System.Drawing.Point(10, 230)
        Me.NumericUpDownNumbers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDownNumbers.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownNumbers.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownNumbers.Name = "NumericUpDownNumbers"
        Me.NumericUpDownNumbers.Size = New System.Drawing.Size(52, 22)
        Me.NumericUpDownNumbers.TabIndex = 31
        '
        'RadioButtonRightMarginNumbers
        '
        Me.RadioButtonRightMarginNumbers.AutoSize = True
        Me.RadioButtonRightMarginNumbers.CausesValidation = False
        Me.RadioButtonRightMarginNumbers.Checked = True
        Me.RadioButtonRightMarginNumbers.Location = New System.Drawing.Point(6, 167)
        Me.RadioButtonRightMarginNumbers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonRightMarginNumbers.Name = "RadioButtonRightMarginNumbers"
        Me.RadioButtonRightMarginNumbers.Size = New System.Drawing.Size(109, 21)
        Me.RadioButtonRightMarginNumbers.TabIndex = 29
        Me.RadioButtonRightMarginNumbers.TabStop = True
        Me.RadioButtonRightMarginNumbers.Text = "Right Margin"
        Me.RadioButtonRightMarginNumbers.UseVisualStyleBackColor = True
        '
        'RadioButtonMidRightNumbers
        '
        Me.RadioButtonMidRightNumbers.AutoSize = True
        Me.RadioButtonMidRightNumbers.Location = New System.Drawing.Point(8, 138)
        Me.RadioButtonMidRightNumbers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonMidRightNumbers.Name = "RadioButtonMidRightNumbers"
        Me.RadioButtonMidRightNumbers.Size = New System.Drawing.Size(88, 21)
        Me.RadioButtonMidRightNumbers.TabIndex = 28
        Me.RadioButtonMidRightNumbers.Text = "Mid Right"
        Me.RadioButtonMidRightNumbers.UseVisualStyleBackColor = True
        '
        'RadioButtonCenterNumbers
        '
        Me.RadioButtonCenterNumbers.AutoSize = True
        Me.RadioButtonCenterNumbers.Location = New System.Drawing.Point(8, 109)
        Me.RadioButtonCenterNumbers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonCenterNumbers.Name = "RadioButtonCenterNumbers"
        Me.RadioButtonCenterNumbers.Size = New System.Drawing.Size(71, 21)
        Me.RadioButtonCenterNumbers.TabIndex = 27
        Me.RadioButtonCenterNumbers.Text = "Center"
        Me.RadioButtonCenterNumbers.UseVisualStyleBackColor = True
        '
        'RadioButtonMidLeftNumbers
        '
        Me.RadioButtonMidLeftNumbers.AutoSize = True
        Me.RadioButtonMidLeftNumbers.Location = New System.Drawing.Point(8, 80)
        Me.RadioButtonMidLeftNumbers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonMidLeftNumbers.Name = "RadioButtonMidLeftNumbers"
        Me.RadioButtonMidLeftNumbers.Size = New System.Drawing.Size(79, 21)
        Me.RadioButtonMidLeftNumbers.TabIndex = 26
        Me.RadioButtonMidLeftNumbers.Text = "Mid Left"
        Me.RadioButtonMidLeftNumbers.UseVisualStyleBackColor = True
        '
        'RadioButtonLeftMarginNumbers
        '
        Me.RadioButtonLeftMarginNumbers.AutoSize = True
        Me.RadioButtonLeftMarginNumbers.Location = New System.Drawing.Point(8, 51)
        Me.RadioButtonLeftMarginNumbers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonLeftMarginNumbers.Name = "RadioButtonLeftMarginNumbers"
        Me.RadioButtonLeftMarginNumbers.Size = New System.Drawing.Size(100, 21)
        Me.RadioButtonLeftMarginNumbers.TabIndex = 25
        Me.RadioButtonLeftMarginNumbers.Text = "Left Margin"
        Me.RadioButtonLeftMarginNumbers.UseVisualStyleBackColor = True
        '
        'RadioButtonLeftEdgeNumbers
        '
        Me.RadioButtonLeftEdgeNumbers.AutoSize = True
        Me.RadioButtonLeftEdgeNumbers.Location = New System.Drawing.Point(8, 24)
        Me.RadioButtonLeftEdgeNumbers.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButtonLeftEdgeNumbers.Name = "RadioButtonLeftEdgeNumbers"
        Me.RadioButtonLeftEdgeNumbers.Size = New System.Drawing.Size(90, 21)
        Me.RadioButtonLeftEdgeNumbers.TabIndex = 24
        Me.RadioButtonLeftEdgeNumbers.Text = "Left Edge"
        Me.RadioButtonLeftEdgeNumbers.UseVisualStyleBackColor = True
        '
        'CheckBoxPageText
        '
        Me.CheckBoxPageText.AutoSize = True
        Me.CheckBoxPageText.Location = New System.Drawing.Point(13, 191)
        Me.CheckBoxPageText.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxPageText.Name = "CheckBoxPageText"
        Me.CheckBoxPageText.Size = New System.Drawing.Size(268, 21)
        Me.CheckBoxPageText.TabIndex = 5
        Me.CheckBoxPageText.Text = "Print ""Page"" In Front Of Page Number"
        Me.CheckBoxPageText.UseVisualStyleBackColor = True
        '
        'ComboBoxNumberFieldDigits
        '
        Me.ComboBoxNumberFieldDigits.FormattingEnabled = True
        Me.ComboBoxNumberFieldDigits.Items.AddRange(New Object() {"2", "3", "4", "5", "6"})
        Me.ComboBoxNumberFieldDigits.Location = New System.Drawing.Point(195, 162)
        Me.ComboBoxNumberFieldDigits.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBoxNumberFieldDigits.Name = "ComboBoxNumberFieldDigits"
        Me.ComboBoxNumberFieldDigits.Size = New System.Drawing.Size(37, 24)
        Me.ComboBoxNumberFieldDigits.TabIndex = 4
        Me.ComboBoxNumberFieldDigits.Text = "6"
        '
        'LabelDigitNumberField
        '
        Me.LabelDigitNumberField.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.LabelDigitNumberField.AutoSize = True
        Me.LabelDigitNumberField.Location = New System.Drawing.Point(238, 162)
        Me.LabelDigitNumberField.Name = "LabelDigitNumberField"
        Me.LabelDigitNumberField.Size = New System.Drawing.Size(124, 17)
        Me.LabelDigitNumberField.TabIndex = 24
        Me.LabelDigitNumberField.Text = "Digit Number Field"
        '
        'SavePDFButton
        '
        Me.SavePDFButton.Location = New System.Drawing.Point(51, 337)
        Me.SavePDFButton.Name = "SavePDFButton"
        Me.SavePDFButton.Size = New System.Drawing.Size(221, 29)
        Me.SavePDFButton.TabIndex = 15
        Me.SavePDFButton.Text = "Save Project as New PDF File"
        Me.SavePDFButton.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Multiselect = True
        '
        'AddPDFFileButton
        '
        Me.AddPDFFileButton.Location = New System.Drawing.Point(51, 295)
        Me.AddPDFFileButton.Name = "AddPDFFileButton"
        Me.AddPDFFileButton.Size = New System.Drawing.Size(221, 29)
        Me.AddPDFFileButton.TabIndex = 14
        Me.AddPDFFileButton.Text = "Add PDF File to Project"
        Me.AddPDFFileButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.LabelSaveProject)
        Me.Panel1.Controls.Add(Me.LabelAddPDFFile)
        Me.Panel1.Controls.Add(Me.ListBoxPDFFilesInProject)
        Me.Panel1.Controls.Add(Me.LabelPDFFileNumbering)
        Me.Panel1.Controls.Add(Me.SavePDFButton)
        Me.Panel1.Controls.Add(Me.AddPDFFileButton)
        Me.Panel1.Location = New System.Drawing.Point(451, 337)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(789, 379)
        Me.Panel1.TabIndex = 27
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.ProgressBar1.Location = New System.Drawing.Point(380, 5)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(380, 20)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 30
        Me.ProgressBar1.Visible = False
        '
        'LabelSaveProject
        '
        Me.LabelSaveProject.AutoSize = True
        Me.LabelSaveProject.Location = New System.Drawing.Point(278, 343)
        Me.LabelSaveProject.Name = "LabelSaveProject"
        Me.LabelSaveProject.Size = New System.Drawing.Size(460, 17)
        Me.LabelSaveProject.TabIndex = 29
        Me.LabelSaveProject.Text = "Merge Files in Project, Number All Pages, Save Project as New PDF File"
        '
        'LabelAddPDFFile
        '
        Me.LabelAddPDFFile.AutoSize = True
        Me.LabelAddPDFFile.Location = New System.Drawing.Point(278, 301)
        Me.LabelAddPDFFile.Name = "LabelAddPDFFile"
        Me.LabelAddPDFFile.Size = New System.Drawing.Size(260, 17)
        Me.LabelAddPDFFile.TabIndex = 28
        Me.LabelAddPDFFile.Text = "Browse for and Add PDF Files to Project"
        '
        'LabelPDFFileNumbering
        '
        Me.LabelPDFFileNumbering.AutoSize = True
        Me.LabelPDFFileNumbering.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPDFFileNumbering.Location = New System.Drawing.Point(3, 7)
        Me.LabelPDFFileNumbering.Name = "LabelPDFFileNumbering"
        Me.LabelPDFFileNumbering.Size = New System.Drawing.Size(315, 18)
        Me.LabelPDFFileNumbering.TabIndex = 27
        Me.LabelPDFFileNumbering.Text = "PDF File Numbering - No Files In Project"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LabelPrintAll)
        Me.Panel2.Controls.Add(Me.LabelPrintNext)
        Me.Panel2.Controls.Add(Me.LabelPaperandLabelNumbering)
        Me.Panel2.Controls.Add(Me.ButtonPrintNext)
        Me.Panel2.Controls.Add(Me.ButtonPrintAll)
        Me.Panel2.Controls.Add(Me.GroupBoxPaperSize)
        Me.Panel2.Location = New System.Drawing.Point(12, 337)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(412, 379)
        Me.Panel2.TabIndex = 28
        '
        'LabelPrintAll
        '
        Me.LabelPrintAll.AutoSize = True
        Me.LabelPrintAll.Location = New System.Drawing.Point(146, 343)
        Me.LabelPrintAll.Name = "LabelPrintAll"
        Me.LabelPrintAll.Size = New System.Drawing.Size(146, 17)
        Me.LabelPrintAll.TabIndex = 31
        Me.LabelPrintAll.Text = "Print All Pages/Labels"
        '
        'LabelPrintNext
        '
        Me.LabelPrintNext.AutoSize = True
        Me.LabelPrintNext.Location = New System.Drawing.Point(146, 301)
        Me.LabelPrintNext.Name = "LabelPrintNext"
        Me.LabelPrintNext.Size = New System.Drawing.Size(145, 17)
        Me.LabelPrintNext.TabIndex = 30
        Me.LabelPrintNext.Text = "Print Next Page/Label"
        '
        'LabelPaperandLabelNumbering
        '
        Me.LabelPaperandLabelNumbering.AutoSize = True
        Me.LabelPaperandLabelNumbering.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPaperandLabelNumbering.Location = New System.Drawing.Point(9, 7)
        Me.LabelPaperandLabelNumbering.Name = "LabelPaperandLabelNumbering"
        Me.LabelPaperandLabelNumbering.Size = New System.Drawing.Size(258, 18)
        Me.LabelPaperandLabelNumbering.TabIndex = 29
        Me.LabelPaperandLabelNumbering.Text = "Paper Page and Label Numbering"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "pdf"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(576, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(42, 50)
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'LabelOmitforPDFFiles
        '
        Me.LabelOmitforPDFFiles.AutoSize = True
        Me.LabelOmitforPDFFiles.Location = New System.Drawing.Point(244, 99)
        Me.LabelOmitforPDFFiles.Name = "LabelOmitforPDFFiles"
        Me.LabelOmitforPDFFiles.Size = New System.Drawing.Size(132, 17)
        Me.LabelOmitforPDFFiles.TabIndex = 30
        Me.LabelOmitforPDFFiles.Text = "(Omit for PDF Files)"
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.ButtonExit
        Me.ClientSize = New System.Drawing.Size(1252, 733)
        Me.Controls.Add(Me.LabelOmitforPDFFiles)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelDigitNumberField)
        Me.Controls.Add(Me.ComboBoxNumberFieldDigits)
        Me.Controls.Add(Me.CheckBoxPageText)
        Me.Controls.Add(Me.GroupBoxHorizontalPositionNumbers)
        Me.Controls.Add(Me.TextBoxTextToPrecedePageNumber)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.CheckBoxLeadingZeros)
        Me.Controls.Add(Me.GroupBoxVerticalPosition)
        Me.Controls.Add(Me.GroupBoxHorizontalPositionText)
        Me.Controls.Add(Me.MaskedTextBoxEndingPageNumber)
        Me.Controls.Add(Me.MaskedTextBoxBeginningPageNumber)
        Me.Controls.Add(Me.ButtonSelectFont)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.LabelTextToPrecedePageNumber)
        Me.Controls.Add(Me.LabelEndingPageNumber)
        Me.Controls.Add(Me.LabelBeginningPageNumber)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpKeyword(Me, "")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ezBates 5.2 Demo -- Automatic Page Numbering Software for Paper Docs, Labels, a" & _
    "nd PDF Files"
        Me.GroupBoxHorizontalPositionText.ResumeLayout(False)
        Me.GroupBoxHorizontalPositionText.PerformLayout()
        CType(Me.NumericUpDownText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxVerticalPosition.ResumeLayout(False)
        Me.GroupBoxVerticalPosition.PerformLayout()
        Me.GroupBoxPaperSize.ResumeLayout(False)
        Me.GroupBoxPaperSize.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBoxHorizontalPositionNumbers.ResumeLayout(False)
        Me.GroupBoxHorizontalPositionNumbers.PerformLayout()
        CType(Me.NumericUpDownNumbers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

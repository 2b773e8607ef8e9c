Imports EO.Pdf

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub FormMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        LabelCopyright.Text = "Copyright " & Chr(169) & " 2011, 2012 Pat Example"
        EO.Pdf.Runtime.AddLicense("YOUR_EO_PDF_LICENSE_KEY")
        If Not My.Computer.FileSystem.DirectoryExists("C:\ezbtemp") Then
            My.Computer.FileSystem.CreateDirectory("C:\ezbtemp")
        End If
    End Sub

    ''' <summary>
    ''' The help page path is built from Environment.CurrentDirectory, the process's working
    ''' directory, which need not be the folder the program was started from; the menu handlers
    ''' below resolve their pages the same way.
    ''' </summary>
    Private Sub FormMain_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Help.ShowHelp(Me, System.Environment.CurrentDirectory & "\ezBatesHelp.htm")
    End Sub

    Private Sub AboutEzBAtesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutEzBAtesToolStripMenuItem.Click
        Help.ShowHelp(Me, System.Environment.CurrentDirectory & "\About.htm")
    End Sub

    Private Sub EzBatesHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EzBatesHelpToolStripMenuItem.Click
        Help.ShowHelp(Me, System.Environment.CurrentDirectory & "\ezBatesHelp.htm")
    End Sub

    Private Sub UsersGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersGuideToolStripMenuItem.Click
        Help.ShowHelp(Me, System.Environment.CurrentDirectory & "\UserGuide.htm")
    End Sub

    ''' <summary>
    ''' Application.Exit ends the message loops of all open forms, so the menu item and the Exit
    ''' button behave the same.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Application.Exit()
    End Sub


    ''' <summary>
    ''' A cancelled font dialog leaves the font, colour, limit label and inches box untouched. On OK
    ''' the paper length is reset from the paper-size choice, in hundredths of an inch as
    ''' SetLocationY uses it, and the new font's line height sets the highest allowed
    ''' inches-from-bottom.
    ''' </summary>
    Private Sub ButtonSelectFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectFont.Click
        If (FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            If (RadioButtonPaperSize2.Checked = True) Then
                PaperLength = 1399
            Else
                PaperLength = 1099
            End If
            Drawfont = FontDialog1.Font
            Drawbrushcolor = FontDialog1.Color
            ' The maximum is the paper length less one line of the font, turned into inches; for
            ' example PaperLength 1099 and GetHeight() 24 give (1099 - 24) / 100 = 10.75.
            TempNumber = (PaperLength - Drawfont.GetHeight()) / 100
            ' Str puts a leading space before a non-negative number, so the text is trimmed; Left
            ' then keeps at most two decimals, five characters from 10 up ("10.75") and four
            ' below, so 9.825 shows as "9.82", cut rather than rounded.
            TempString = Str(TempNumber)
            TempString2 = Trim(TempString)
            If (TempNumber >= 10.0) Then
                TempString = Strings.Left(TempString2, 5)
            Else
                TempString = Strings.Left(TempString2, 4)
            End If
            LabelInchesFromBottom.Text = "Inches From Bottom (Min = 0.0 Max = " + TempString + ")"
            ' IsNumeric is tested first and AndAlso short-circuits, so a blank or malformed box is
            ' left alone instead of making CSng throw; only a value above the new maximum is
            ' replaced.
            If (IsNumeric(MaskedTextBoxInchesFromBottom.Text) AndAlso CSng(MaskedTextBoxInchesFromBottom.Text) > TempNumber) Then
                ' The maximum goes back into the box as hundredths without a decimal point: 10.75
                ' becomes "1075", and below ten a leading zero keeps four digits, so 9.5 becomes
                ' "0950".
                TempNumber2 = TempNumber * 100
                TempString = Str(TempNumber2)
                TempString2 = Trim(TempString)
                If (TempNumber < 10.0) Then
                    TempString = "0" & TempString2
                    MaskedTextBoxInchesFromBottom.Text = TempString
                Else
                    MaskedTextBoxInchesFromBottom.Text = TempString2
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when this button becomes checked and when it is cleared, and each
    ''' time the limit is recomputed as in ButtonSelectFont_Click; Drawfont must already hold a
    ''' font, since GetHeight is called on it.
    ''' </summary>
    Private Sub RadioButtonPaperSize2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPaperSize2.CheckedChanged
        If (RadioButtonPaperSize2.Checked = True) Then
            PaperLength = 1399
        Else
            PaperLength = 1099
        End If
        TempNumber = (PaperLength - Drawfont.GetHeight()) / 100
        TempString = Str(TempNumber)
        TempString2 = Trim(TempString)
        If (TempNumber >= 10.0) Then
            TempString = Strings.Left(TempString2, 5)
        Else
            TempString = Strings.Left(TempString2, 4)
        End If
        LabelInchesFromBottom.Text = "Inches From Bottom (Min = 0.0 Max = " + TempString + ")"
        If (IsNumeric(MaskedTextBoxInchesFromBottom.Text) AndAlso CSng(MaskedTextBoxInchesFromBottom.Text) > TempNumber) Then
            TempNumber2 = TempNumber * 100
            TempString = Str(TempNumber2)
            TempString2 = Trim(TempString)
            If (TempNumber < 10.0) Then
                TempString = "0" & TempString2
                MaskedTextBoxInchesFromBottom.Text = TempString
            Else
                MaskedTextBoxInchesFromBottom.Text = TempString2
            End If
        End If
    End Sub

    ''' <summary>
    ''' Assigning the box text to BeginningPageNumber converts it implicitly, so empty or
    ''' non-numeric text throws and is reported here, and ContinueFlag then stops the rest of the
    ''' handler.
    ''' </summary>
    Private Sub ButtonPrintNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintNext.Click
        ContinueFlag = True
        Try
            BeginningPageNumber = MaskedTextBoxBeginningPageNumber.Text

        Catch ex As Exception
            MessageBox.Show("ERROR - Invalid Data - Beginning Page Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ContinueFlag = False
        End Try

        If (ContinueFlag = True) Then
            If (RadioButtonLabels1.Checked = True) Then
                ' The label dialogs report the chosen label through MaskedTextBoxInchesFromBottom
                ' (Form3's print button writes it there), so the box's own text is saved first and
                ' restored after printing.
                InchesFromBottomAsString = MaskedTextBoxInchesFromBottom.Text
                ' ShowDialog blocks until the dialog closes; its DialogResult then decides whether
                ' anything prints.
                Form2.ShowDialog()
                If (Form2.DialogResult = Windows.Forms.DialogResult.OK) Then
                    ' Geometry for the 80-label sheet, four labels to a row; these shared fields
                    ' are set before PrintDocument3 prints.
                    LabelsPerPage = 80
                    LabelHeightInPixels = 50
                    LabelWidthInPixels = 175
                    LabelColumns = 4
                    LabelsSpaceBetween = 25
                    ' The first two characters of the box hold the label number; Trim removes any
                    ' spaces around a one-digit entry, and the assignment converts the text to a
                    ' number.
                    TempString = Strings.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)
                    LabelNumber = TempString2
                    ' Rows and columns count from 1, left to right then down; integer division
                    ' gives the row, so label 7 with four columns is row 1 + (6 \ 4) = 2 and
                    ' column 7 - 4 = 3.
                    LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)
                    LabelColumnNumber = LabelNumber - ((LabelRowNumber - 1) * LabelColumns)
                    PrintDialog1.Document = PrintDocument3
                    ' SetOutputString and printing happen only after the print dialog is accepted;
                    ' the inches box is restored either way.
                    If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                        SetOutputString()
                        PrintDocument3.Print()
                    End If
                    MaskedTextBoxInchesFromBottom.Text = InchesFromBottomAsString
                    ' The label number is put back into the dialog's own box.
                    TempString = Str(LabelNumber)
                    Form2.MaskedTextBox1.Text = Trim(TempString)
                End If
            ElseIf (RadioButtonLabels2.Checked = True) Then
                InchesFromBottomAsString = MaskedTextBoxInchesFromBottom.Text
                Form3.ShowDialog()
                ' Form3 returns OK only for a label number from 1 to 30, so LabelNumber below
                ' stays within the 30-label sheet.
                If (Form3.DialogResult = Windows.Forms.DialogResult.OK) Then
                    LabelsPerPage = 30
                    LabelHeightInPixels = 100
                    LabelWidthInPixels = 262
                    LabelColumns = 3
                    LabelsSpaceBetween = 4
                    TempString = Strings.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)
                    LabelNumber = TempString2
                    ' With three columns, label 7 is row 1 + (6 \ 3) = 3 and column 7 - 6 = 1.
                    LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)
                    LabelColumnNumber = LabelNumber - ((LabelRowNumber - 1) * LabelColumns)
                    PrintDialog1.Document = PrintDocument3
                    If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                        SetOutputString()
                        PrintDocument3.Print()
                    End If
                    MaskedTextBoxInchesFromBottom.Text = InchesFromBottomAsString
                    TempString = Str(LabelNumber)
                    Form3.MaskedTextBox1.Text = Trim(TempString)
                End If
            Else
                ' The inches text is converted here so bad input is reported before any print
                ' dialog opens; for PrintDocument1, SetLocationXY recomputes Drawpoint.Y while the
                ' page is drawn.
                Try
                    Drawpoint.Y = (100.0 * CSng(MaskedTextBoxInchesFromBottom.Text))
                Catch ex As Exception
                    MessageBox.Show("ERROR - Invalid Data - Inches From Bottom", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    ContinueFlag = False
                End Try
                If (ContinueFlag = True) Then
                    ' The ElseIf chain looks only at the text's checked place and then asks
                    ' whether the number has the same place; with no text button checked the flag
                    ' stays False. It gives the same value as CheckForTextAndNumberAtSameLocation
                    ' when one text button is checked.
                    TextAndNumberAtSameLocation = False
                    If (RadioButtonLeftEdgeText.Checked = True) Then
                        If (RadioButtonLeftEdgeNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonLeftMarginText.Checked = True) Then
                        If (RadioButtonLeftMarginNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonMidLeftText.Checked = True) Then
                        If (RadioButtonMidLeftNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonCenterText.Checked = True) Then
                        If (RadioButtonCenterNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonMidRightText.Checked = True) Then
                        If (RadioButtonMidRightNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonRightMarginText.Checked = True) Then
                        If (RadioButtonRightMarginNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonRightEdgeText.Checked = True) Then
                        If (RadioButtonRightEdgeNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    End If
                    ' Same place: one combined string printed by PrintDocument1. Different places:
                    ' the text and number strings are prepared separately and PrintDocument6
                    ' prints them. The page number is advanced only when the print dialog is
                    ' accepted.
                    If (TextAndNumberAtSameLocation = True) Then
                        SetOutputString()
                        PrintDialog1.Document = PrintDocument1
                        If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                            PrintDocument1.Print()
                            IncrementPageNumberPrintNext()
                        End If
                    Else
                        SetOutputStringTextOnly()
                        SetOutputStringNumberOnly()
                        PrintDialog1.Document = PrintDocument6
                        If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                            PrintDocument6.Print()
                            IncrementPageNumberPrintNext()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Print All covers the range from the beginning to the ending page number; the ending box is
    ''' parsed only when the beginning one was valid, so at most one error message appears.
    ''' </summary>
    Private Sub ButtonPrintAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintAll.Click
        ContinueFlag = True
        Try
            BeginningPageNumber = MaskedTextBoxBeginningPageNumber.Text
        Catch ex As Exception
            MessageBox.Show("ERROR - Invalid Data - Beginning Page Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ContinueFlag = False
        End Try

        If (ContinueFlag = True) Then
            Try
                EndingPageNumber = MaskedTextBoxEndingPageNumber.Text
            Catch ex As Exception
                MessageBox.Show("ERROR - Invalid Data - Ending Page Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                ContinueFlag = False
            End Try
        End If

        If (ContinueFlag = True) Then
            If (RadioButtonLabels1.Checked = True) Then
                InchesFromBottomAsString = MaskedTextBoxInchesFromBottom.Text
                Form2.ShowDialog()
                If (Form2.DialogResult = Windows.Forms.DialogResult.OK) Then
                    LabelsPerPage = 80
                    LabelHeightInPixels = 50
                    LabelWidthInPixels = 175
                    LabelColumns = 4
                    LabelsSpaceBetween = 25
                    TempString = Strings.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    TempString2 = Trim(TempString)
                    LabelNumber = TempString2
                    LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)
                    LabelColumnNumber = LabelNumber - ((LabelRowNumber - 1) * LabelColumns)
                    ' The same comparison picks the dialog's document and the print call below, so
                    ' they agree: a beginning number at or above the ending number prints one
                    ' label through PrintDocument3, a rising range prints through PrintDocument4.
                    PrintDialog1.Document = If(BeginningPageNumber >= EndingPageNumber, PrintDocument3, PrintDocument4)
                    If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                        If (BeginningPageNumber >= EndingPageNumber) Then
                            SetOutputString()
                            PrintDocument3.Print()
                            TempString = Str(LabelNumber)
                            Form2.MaskedTextBox1.Text = Trim(TempString)
                        Else
                            ' PrintDocument.Print raises its page events before it returns, so
                            ' fields changed while printing are already current on the next lines.
                            PrintDocument4.Print()
                            MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString
                            TempString = Str(LabelNumber)
                            Form2.MaskedTextBox1.Text = Trim(TempString)
                        End If
                    End If
                End If
                ' Restored whether or not the label dialog was accepted; in Form3 only an accepted
                ' number is written to this box, so after a cancel the restore leaves it as it
                ' was.
                MaskedTextBoxInchesFromBottom.Text = InchesFromBottomAsString
            ElseIf (RadioButtonLabels2.Checked = True) Then
                InchesFromBottomAsString = MaskedTextBoxInchesFromBottom.Text
                Form3.ShowDialog()
                If (Form3.DialogResult = Windows.Forms.DialogResult.OK) Then
                    LabelsPerPage = 30
                    LabelHeightInPixels = 100
                    LabelWidthInPixels = 262
                    LabelColumns = 3
                    LabelsSpaceBetween = 4
                    TempString = Strings.Left(MaskedTextBoxInchesFromBottom.Text, 2)
                    ' Here OutputString, not TempString2, carries the trimmed label text into
                    ' LabelNumber; on the single-label path SetOutputString replaces it before
                    ' printing.
                    OutputString = Trim(TempString)
                    LabelNumber = OutputString
                    LabelRowNumber = 1 + ((LabelNumber - 1) \ LabelColumns)
                    LabelColumnNumber = LabelNumber - ((LabelRowNumber - 1) * LabelColumns)
                    PrintDialog1.Document = If(BeginningPageNumber >= EndingPageNumber, PrintDocument3, PrintDocument4)
                    If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                        If (BeginningPageNumber >= EndingPageNumber) Then
                            SetOutputString()
                            PrintDocument3.Print()
                            TempString = Str(LabelNumber)
                            Form3.MaskedTextBox1.Text = Trim(TempString)
                        Else
                            PrintDocument4.Print()
                            MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString
                            TempString = Str(LabelNumber)
                            Form3.MaskedTextBox1.Text = Trim(TempString)
                        End If
                    End If
                End If
                MaskedTextBoxInchesFromBottom.Text = InchesFromBottomAsString
            Else
                Try
                    ' Unlike Print Next, this value is 20 hundredths below the scaled inches
                    ' figure: 1.5 inches gives 100 * 1.5 - 20 = 130.
                    Drawpoint.Y = (100.0 * CSng(MaskedTextBoxInchesFromBottom.Text) - 20.0)
                Catch ex As Exception
                    MessageBox.Show("ERROR - Invalid Data - Inches From Bottom", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    ContinueFlag = False
                End Try
                If (ContinueFlag = True) Then
                    TextAndNumberAtSameLocation = False
                    If (RadioButtonLeftEdgeText.Checked = True) Then
                        If (RadioButtonLeftEdgeNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonLeftMarginText.Checked = True) Then
                        If (RadioButtonLeftMarginNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonMidLeftText.Checked = True) Then
                        If (RadioButtonMidLeftNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonCenterText.Checked = True) Then
                        If (RadioButtonCenterNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonMidRightText.Checked = True) Then
                        If (RadioButtonMidRightNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonRightMarginText.Checked = True) Then
                        If (RadioButtonRightMarginNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    ElseIf (RadioButtonRightEdgeText.Checked = True) Then
                        If (RadioButtonRightEdgeNumbers.Checked = True) Then
                            TextAndNumberAtSameLocation = True
                        End If
                    End If

                    ' Three cases: equal numbers print one page, an ending number below the
                    ' beginning counts down (IncreaseNumberFlag False), and anything else counts
                    ' up (True). Each case prints through a combined-string document when text and
                    ' number share a place and through a separate one otherwise.
                    If (BeginningPageNumber = EndingPageNumber) Then
                        If (TextAndNumberAtSameLocation = True) Then
                            SetOutputString()
                            PrintDialog1.Document = PrintDocument1
                            If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                                PrintDocument1.Print()
                                BeginningPageNumberSameAsEndingPageNumberPrintAll()
                            End If
                        Else
                            SetOutputStringTextOnly()
                            SetOutputStringNumberOnly()
                            PrintDialog1.Document = PrintDocument6
                            If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                                PrintDocument6.Print()
                                BeginningPageNumberSameAsEndingPageNumberPrintAll()
                            End If
                        End If

                    Else
                        If (EndingPageNumber < BeginningPageNumber) Then
                            IncreaseNumberFlag = False
                            If (TextAndNumberAtSameLocation = True) Then
                                PrintDialog1.Document = PrintDocument5
                                If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                                    PrintDocument5.Print()
                                    ' After a descending run the ending number drops by one but
                                    ' never below 1, and both boxes take it: 10 down to 5 leaves
                                    ' "4" in both, while an ending of 1 stays 1.
                                    If (EndingPageNumber > 1) Then
                                        EndingPageNumber = EndingPageNumber - 1
                                    End If
                                    TempString = Str(EndingPageNumber)
                                    EndingPageNumberAsString = Trim(TempString)
                                    MaskedTextBoxBeginningPageNumber.Text = EndingPageNumberAsString
                                    MaskedTextBoxEndingPageNumber.Text = EndingPageNumberAsString
                                End If
                            Else
                                SetOutputStringTextOnly()
                                PrintDialog1.Document = PrintDocument7
                                If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                                    PrintDocument7.Print()
                                    If (EndingPageNumber > 1) Then
                                        EndingPageNumber = EndingPageNumber - 1
                                    End If
                                    TempString = Str(EndingPageNumber)
                                    EndingPageNumberAsString = Trim(TempString)
                                    MaskedTextBoxBeginningPageNumber.Text = EndingPageNumberAsString
                                    MaskedTextBoxEndingPageNumber.Text = EndingPageNumberAsString
                                End If
                            End If
                        Else
                            IncreaseNumberFlag = True
                            If (TextAndNumberAtSameLocation = True) Then
                                PrintDialog1.Document = PrintDocument2
                                If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                                    PrintDocument2.Print()
                                    ' After an ascending run both boxes show one past the ending
                                    ' number: 5 to 10 leaves "11", ready to start the next run.
                                    EndingPageNumber = EndingPageNumber + 1
                                    TempString = Str(EndingPageNumber)
                                    EndingPageNumberAsString = Trim(TempString)
                                    MaskedTextBoxBeginningPageNumber.Text = EndingPageNumberAsString
                                    MaskedTextBoxEndingPageNumber.Text = EndingPageNumberAsString
                                End If
                            Else
                                SetOutputStringTextOnly()
                                PrintDialog1.Document = PrintDocument8
                                If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                                    PrintDocument8.Print()
                                    EndingPageNumber = EndingPageNumber + 1
                                    TempString = Str(EndingPageNumber)
                                    EndingPageNumberAsString = Trim(TempString)
                                    MaskedTextBoxBeginningPageNumber.Text = EndingPageNumberAsString
                                    MaskedTextBoxEndingPageNumber.Text = EndingPageNumberAsString
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The hard margins are read before SetLocationXY, which subtracts them, and the string is
    ''' measured first because the horizontal place uses TextWidth and the vertical one TextHeight.
    ''' HasMorePages is never set, so the job is a single page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A brush is made on each page from the chosen colour and disposed after drawing.
        Dim Drawbrush As New SolidBrush(Drawbrushcolor)

        LeftHardMargin = e.PageSettings.HardMarginX
        BottomHardMargin = e.PageSettings.HardMarginY

        TextSize = e.Graphics.MeasureString(OutputString, Drawfont)
        TextWidth = TextSize.Width
        TextHeight = TextSize.Height

        SetLocationXY()

        e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)
        Drawbrush.Dispose()
    End Sub

    ''' <summary>
    ''' The string is rebuilt on each page before it is measured, so width and height match the text
    ''' actually drawn on that page.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim Drawbrush As New SolidBrush(Drawbrushcolor)

        LeftHardMargin = e.PageSettings.HardMarginX
        BottomHardMargin = e.PageSettings.HardMarginY
        SetOutputString()

        TextSize = e.Graphics.MeasureString(OutputString, Drawfont)
        TextWidth = TextSize.Width
        TextHeight = TextSize.Height

        SetLocationXY()

        e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)
        Drawbrush.Dispose()

        ' The page number advances after drawing and the box follows it. Pages continue while the
        ' new number is not past the ending: 5 to 7 prints 5, 6 and 7, then 8 > 7 ends the job and
        ' the box shows 8.
        BeginningPageNumber = BeginningPageNumber + 1
        TempString = Str(BeginningPageNumber)
        BeginningPageNumberAsString = Trim(TempString)
        MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString
        If (BeginningPageNumber > EndingPageNumber) Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
    End Sub

End Class

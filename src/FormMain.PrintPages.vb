' Prints page-number labels and keeps the beginning and ending page-number text boxes in step with
' what was printed. Each PrintPage handler measures a string, places it on a label grid or at a
' computed point, draws it, then advances BeginningPageNumber and writes it back to its text box.
' SetOutputString and SetOutputStringNumberOnly build the printed text from those boxes, so the
' boxes must be updated before the next label is built. IncreaseNumberFlag, ContinueFlag, the
' label row, column and count, and the page numbers are form-level state shared by all of these
' methods across calls.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocument3_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        ' Every handler creates its own brush in the current colour and disposes it after its last
        ' DrawString.
        Dim Drawbrush As New SolidBrush(Drawbrushcolor)

        '  Print one page for each page number in the range.

        LeftHardMargin = e.PageSettings.HardMarginX
        BottomHardMargin = e.PageSettings.HardMarginY

        '   Determine page size and then calculate starting point for printing.

        TextSize = e.Graphics.MeasureString(OutputString, Drawfont)
        TextWidth = TextSize.Width
        TextHeight = TextSize.Height
        ' The text is centred horizontally in its label cell. Example: column 2, spacing 10, label
        ' width 200, text width 60 and no hard margin gives 20 + 200 + 70 = 290.
        Drawpoint.X = (LabelColumnNumber * LabelsSpaceBetween) + ((LabelColumnNumber - 1) * LabelWidthInPixels) + ((LabelWidthInPixels - TextWidth) / 2) - LeftHardMargin
        ' The text is centred vertically in its row, below a fixed 50-unit top offset. Example:
        ' row 1, label height 100, text height 20 and no hard margin gives 50 + 0 + 50 - 10 = 90.
        Drawpoint.Y = 50 + ((LabelRowNumber - 1) * LabelHeightInPixels) + (LabelHeightInPixels / 2) - (TextHeight / 2) - BottomHardMargin

        ' ContinueFlag records whether the ending box held a parsable integer. CInt throws on
        ' empty or non-numeric text, and the handler clears the flag in that case.
        ContinueFlag = True
        Try
            EndingPageNumber = CInt(MaskedTextBoxEndingPageNumber.Text)
        Catch ex As Exception
            ContinueFlag = False
        End Try


        If Not ContinueFlag Then
            ' With no usable ending number, the end is set one past the beginning and counting
            ' goes upward. At the 999999 ceiling the end is set to the beginning instead and
            ' counting goes downward.
            If BeginningPageNumber < 999999 Then
                EndingPageNumber = BeginningPageNumber + 1
                TempString = Str(EndingPageNumber)
                IncreaseNumberFlag = True
            Else
                EndingPageNumber = BeginningPageNumber
                TempString = Str(EndingPageNumber)
                IncreaseNumberFlag = False
            End If
            EndingPageNumberAsString = Trim(TempString)
            MaskedTextBoxEndingPageNumber.Text = EndingPageNumberAsString
        Else
            If BeginningPageNumber > EndingPageNumber Then
                ' Descending run. If the end sits exactly one below the beginning, it moves down
                ' one more, keeping it one step ahead of the beginning. Example: begin 7, end 6
                ' leaves end 5; begin then steps to 6 below.
                If EndingPageNumber = (BeginningPageNumber - 1) AndAlso EndingPageNumber > 1 Then
                    EndingPageNumber = EndingPageNumber - 1
                End If
                IncreaseNumberFlag = False
            Else
                ' When begin and end are equal, the end is pushed one step in the current
                ' direction. At 1, an equal pair turns the direction upward. If begin is below
                ' end, neither the end nor the direction changes.
                If BeginningPageNumber = EndingPageNumber Then

                    If IncreaseNumberFlag = True Then
                        EndingPageNumber = EndingPageNumber + 1
                    Else
                        If EndingPageNumber > 1 Then
                            EndingPageNumber = EndingPageNumber - 1
                        Else
                            IncreaseNumberFlag = True
                            EndingPageNumber = EndingPageNumber + 1
                        End If
                    End If
                End If
            End If
        End If


        ' HasMorePages is never set in this handler, so each print run produces a single page.
        e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)
        Drawbrush.Dispose()


        ' Begin steps one place in the current direction, kept within 1..999999. At either bound
        ' the direction flips and the number stays put for this call.
        If IncreaseNumberFlag Then
            If BeginningPageNumber < 999999 Then
                BeginningPageNumber = BeginningPageNumber + 1
            Else
                IncreaseNumberFlag = False
            End If
        Else
            If BeginningPageNumber > 1 Then
                BeginningPageNumber = BeginningPageNumber - 1
            Else
                IncreaseNumberFlag = True
            End If
        End If

        LabelNumber = LabelNumber + 1
        ' LabelNumber wraps from LabelsPerPage back to 1, but the row and column used for
        ' placement are not advanced here.
        If LabelNumber > LabelsPerPage Then
            LabelNumber = 1
        End If

        '  Set text box controls to page numbers.

        TempString = Str(BeginningPageNumber)
        BeginningPageNumberAsString = Trim(TempString)
        MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString

        TempString = Str(EndingPageNumber)
        EndingPageNumberAsString = Trim(TempString)
        MaskedTextBoxEndingPageNumber.Text = EndingPageNumberAsString

    End Sub

    Private Sub PrintDocument4_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument4.PrintPage
        Dim Drawbrush As New SolidBrush(Drawbrushcolor)

        ' Fills the current page label by label, continuing from the row, column and count left by
        ' the previous page or print run.
        LeftHardMargin = e.PageSettings.HardMarginX
        BottomHardMargin = e.PageSettings.HardMarginY

        '  Print one page for each page number in the range.

        While LabelNumber <= LabelsPerPage And BeginningPageNumber <= EndingPageNumber

            ' SetOutputString reads MaskedTextBoxBeginningPageNumber. The box update further down
            ' in the loop is therefore what makes each label show the next number.
            SetOutputString()

            '   Determine page size and then calculate starting point for printing.

            TextSize = e.Graphics.MeasureString(OutputString, Drawfont)
            TextWidth = TextSize.Width
            TextHeight = TextSize.Height
            Drawpoint.X = (LabelColumnNumber * LabelsSpaceBetween) + ((LabelColumnNumber - 1) * LabelWidthInPixels) + ((LabelWidthInPixels - TextWidth) / 2) - LeftHardMargin
            Drawpoint.Y = 50 + ((LabelRowNumber - 1) * LabelHeightInPixels) + (LabelHeightInPixels / 2) - (TextHeight / 2) - BottomHardMargin

            e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)

            ' The field and its text box are advanced together. SetOutputString pads using the
            ' field but prints the box text, so the two must agree.
            BeginningPageNumber = BeginningPageNumber + 1
            TempString = Str(BeginningPageNumber)
            BeginningPageNumberAsString = Trim(TempString)
            MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString

            '   Determine which label we're at.

            LabelNumber = LabelNumber + 1
            ' Column moves left to right and wraps to the next row after LabelColumns. Example: 3
            ' columns; after column 3 of row 1 comes column 1 of row 2.
            LabelColumnNumber = LabelColumnNumber + 1
            If LabelColumnNumber > LabelColumns Then
                LabelColumnNumber = 1
                LabelRowNumber = LabelRowNumber + 1
            End If

        End While
        Drawbrush.Dispose()

        '  Determine whether or not there are more pages for this print run.

        If BeginningPageNumber > EndingPageNumber Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

        '   Reset label numbers if current page is full.

        If LabelNumber > LabelsPerPage Then
            LabelNumber = 1
            LabelRowNumber = 1
            LabelColumnNumber = 1
        End If

    End Sub

    Private Sub PrintDocument5_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument5.PrintPage
        Dim Drawbrush As New SolidBrush(Drawbrushcolor)

        LeftHardMargin = e.PageSettings.HardMarginX
        BottomHardMargin = e.PageSettings.HardMarginY

        '  Print one page for each page number in the range.

        SetOutputString()

        '  Determine page size and then calculate starting point for printing.

        TextSize = e.Graphics.MeasureString(OutputString, Drawfont)
        TextWidth = TextSize.Width
        TextHeight = TextSize.Height
        SetLocationXY()

        e.Graphics.DrawString(OutputString, Drawfont, Drawbrush, Drawpoint)
        Drawbrush.Dispose()

        '  Set text box controls to page numbers.

        BeginningPageNumber = BeginningPageNumber - 1
        TempString = Str(BeginningPageNumber)
        BeginningPageNumberAsString = Trim(TempString)
        MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString

        '  Determine whether or not there are more pages for this print run.

        If EndingPageNumber > BeginningPageNumber Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

    End Sub

    Private Sub PrintDocument6_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument6.PrintPage
        Dim Drawbrush As New SolidBrush(Drawbrushcolor)

        LeftHardMargin = e.PageSettings.HardMarginX
        BottomHardMargin = e.PageSettings.HardMarginY

        '  Print one page for each page number in the range.

        TextSize = e.Graphics.MeasureString(OutputStringTextOnly, Drawfont)
        TextWidth = TextSize.Width
        TextHeight = TextSize.Height
        SetLocationXY()
        e.Graphics.DrawString(OutputStringTextOnly, Drawfont, Drawbrush, Drawpoint)

        ' TextWidth and TextHeight are shared fields, so each piece is measured just before its
        ' own location routine runs.
        TextSize = e.Graphics.MeasureString(OutputStringNumberOnly, Drawfont)
        TextWidth = TextSize.Width
        TextHeight = TextSize.Height
        SetLocationXYNumberOnly()
        e.Graphics.DrawString(OutputStringNumberOnly, Drawfont, Drawbrush, Drawpoint)
        Drawbrush.Dispose()

    End Sub

    Private Sub PrintDocument7_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument7.PrintPage
        Dim Drawbrush As New SolidBrush(Drawbrushcolor)

        LeftHardMargin = e.PageSettings.HardMarginX
        BottomHardMargin = e.PageSettings.HardMarginY

        '  Print one page for each page number in the range.

        '  Determine page size and then calculate starting point for printing.

        TextSize = e.Graphics.MeasureString(OutputStringTextOnly, Drawfont)
        TextWidth = TextSize.Width
        TextHeight = TextSize.Height
        SetLocationXY()

        e.Graphics.DrawString(OutputStringTextOnly, Drawfont, Drawbrush, Drawpoint)

        ' The number part is rebuilt from the beginning box before it is decremented, so it shows
        ' the page being printed.
        SetOutputStringNumberOnly()

        TextSize = e.Graphics.MeasureString(OutputStringNumberOnly, Drawfont)
        TextWidth = TextSize.Width
        TextHeight = TextSize.Height
        SetLocationXYNumberOnly()
        e.Graphics.DrawString(OutputStringNumberOnly, Drawfont, Drawbrush, Drawpoint)
        Drawbrush.Dispose()

        '  Set text box controls to page numbers.

        BeginningPageNumber = BeginningPageNumber - 1
        TempString = Str(BeginningPageNumber)
        BeginningPageNumberAsString = Trim(TempString)
        MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString

        '  Determine whether or not there are more pages for this print run.

        If EndingPageNumber > BeginningPageNumber Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

    End Sub

    Private Sub PrintDocument8_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument8.PrintPage
        Dim Drawbrush As New SolidBrush(Drawbrushcolor)

        LeftHardMargin = e.PageSettings.HardMarginX
        BottomHardMargin = e.PageSettings.HardMarginY

        '  Print one page for each page number in the range.

        '  Determine page size and then calculate starting point for printing.

        TextSize = e.Graphics.MeasureString(OutputStringTextOnly, Drawfont)
        TextWidth = TextSize.Width
        TextHeight = TextSize.Height
        SetLocationXY()

        e.Graphics.DrawString(OutputStringTextOnly, Drawfont, Drawbrush, Drawpoint)

        ' Same two-part layout as PrintDocument7, but the run counts upward.
        SetOutputStringNumberOnly()

        '  Determine page size and then calculate starting point for printing.

        TextSize = e.Graphics.MeasureString(OutputStringNumberOnly, Drawfont)
        TextWidth = TextSize.Width
        TextHeight = TextSize.Height
        SetLocationXYNumberOnly()

        e.Graphics.DrawString(OutputStringNumberOnly, Drawfont, Drawbrush, Drawpoint)
        Drawbrush.Dispose()

        '  Set text box controls to page numbers.

        BeginningPageNumber = BeginningPageNumber + 1
        TempString = Str(BeginningPageNumber)
        BeginningPageNumberAsString = Trim(TempString)
        MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString

        '  Determine whether or not there are more pages for this print run.

        If BeginningPageNumber > EndingPageNumber Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

    End Sub

    Private Sub TextBoxTextToPrecedePageNumber_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTextToPrecedePageNumber.TextChanged
        ' 1000 marks "no space found". The loop overwrites SpaceLocation on each match, so it ends
        ' up holding the last space's index.
        Dim SpaceLocation As Integer = 1000
        Dim SpaceCharacter As String = " "
        Dim Index As Integer

        If Len(TextBoxTextToPrecedePageNumber.Text) > 0 Then
            For Index = 0 To TextBoxTextToPrecedePageNumber.Text.Length - 1
                If Asc(TextBoxTextToPrecedePageNumber.Text(Index)) = Asc(SpaceCharacter) Then
                    SpaceLocation = Index
                End If
            Next

            '  Replace spaces with underline characters to help other execution paths.

            If SpaceLocation < 1000 Then
                TempString3 = TextBoxTextToPrecedePageNumber.Text
                ' Assigning Text raises TextChanged again. On that pass no spaces remain, so no
                ' further change is made.
                TextBoxTextToPrecedePageNumber.Text = TempString3.Replace(" ", "_")
                ' Replacing Text moves the caret, so it is placed just after the last replaced
                ' space, where the user was typing.
                TextBoxTextToPrecedePageNumber.SelectionStart = SpaceLocation + 1
            End If

        End If

    End Sub

    Private Sub BeginningPageNumberSameAsEndingPageNumberPrintAll()

        ' Steps begin one place in the current direction. At 999999 the direction turns down and
        ' begin moves to 999998; at 1 it turns up and moves to 2.
        If IncreaseNumberFlag Then
            If BeginningPageNumber < 999999 Then
                BeginningPageNumber = BeginningPageNumber + 1
            Else
                IncreaseNumberFlag = False
                BeginningPageNumber = BeginningPageNumber - 1
            End If
        Else
            If BeginningPageNumber > 1 Then
                BeginningPageNumber = BeginningPageNumber - 1
            Else
                IncreaseNumberFlag = True
                BeginningPageNumber = BeginningPageNumber + 1
            End If
        End If

        ' Set text box controls to page numbers.

        TempString = Str(BeginningPageNumber)
        BeginningPageNumberAsString = Trim(TempString)
        MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumberAsString
        ' Both boxes are given the same value, keeping begin and end equal for the next
        ' single-page print.
        MaskedTextBoxEndingPageNumber.Text = BeginningPageNumberAsString

    End Sub

    Private Sub IncrementPageNumberPrintNext()

        '  Adjust starting and ending page numbers.

        Try
            ' If parsing fails, EndingPageNumber keeps its earlier value. ContinueFlag is only
            ' cleared here, never set, so a true value must come from earlier code.
            EndingPageNumber = CInt(MaskedTextBoxEndingPageNumber.Text)
        Catch ex As Exception
            ContinueFlag = False
        End Try

        If ContinueFlag Then
            ' A valid end below the beginning switches to counting down. An unreadable end that
            ' differs from the beginning forces counting up.
            If EndingPageNumber < BeginningPageNumber Then
                IncreaseNumberFlag = False
            End If
        Else
            If EndingPageNumber <> BeginningPageNumber Then
                IncreaseNumberFlag = True
            End If
        End If

        ' Increase or decrease page numbers depending upon user selection and state.

        If IncreaseNumberFlag Then
            If BeginningPageNumber < 999999 Then
                BeginningPageNumber = BeginningPageNumber + 1
            Else
                IncreaseNumberFlag = False
                BeginningPageNumber = BeginningPageNumber - 1
            End If
        Else
            If BeginningPageNumber > 1 Then
                BeginningPageNumber = BeginningPageNumber - 1
            Else
                IncreaseNumberFlag = True
                BeginningPageNumber = BeginningPageNumber + 1
            End If
        End If

        ' Set text box controls to page numbers.

        TempString = Str(BeginningPageNumber)
        TempString2 = Trim(TempString)
        MaskedTextBoxBeginningPageNumber.Text = TempString2

        ' The ending box is pulled along only when begin has passed it in the current direction.
        ' Example: begin 5, end 5, counting up gives begin 6, and end is set to 6. An unreadable
        ' end is always replaced by the new beginning.
        If ContinueFlag Then
            If IncreaseNumberFlag Then
                If EndingPageNumber < BeginningPageNumber Then
                    MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                End If
            Else
                If BeginningPageNumber < EndingPageNumber Then
                    MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
                End If
            End If
        Else
            MaskedTextBoxEndingPageNumber.Text = MaskedTextBoxBeginningPageNumber.Text
        End If

    End Sub

    Private Sub SetOutputString()

        '  Adjust leading zeros.

        If CheckBoxPageText.Checked Then
            TempString3 = TextBoxTextToPrecedePageNumber.Text + " " + "Page" + " "
        Else
            TempString3 = TextBoxTextToPrecedePageNumber.Text
        End If

        If Len(TempString3) > 0 Then
            TempString4 = TempString3.Replace("_", " ")
        Else
            TempString4 = ""
        End If

        If Not CheckBoxLeadingZeros.Checked Then
            ' Without leading zeros, the beginning box text is appended unchanged.
            OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
        Else
            Try
                ' The digit count comes from the combo box. Unparsable text falls back to 6 and
                ' writes " 6" back, and values outside 2..6 are also treated as 6.
                NumberFieldDigits = CInt(ComboBoxNumberFieldDigits.Text)
            Catch ex As Exception
                NumberFieldDigits = 6
                ComboBoxNumberFieldDigits.Text = Str(NumberFieldDigits)
            End Try

            If NumberFieldDigits < 2 Or NumberFieldDigits > 6 Then
                NumberFieldDigits = 6
            End If

            TempString3 = Trim(MaskedTextBoxBeginningPageNumber.Text)
            ' The field widens to fit the longer of the beginning and ending texts. Example:
            ' digits 3 and ending "12345" make it 5. Assigning the Integer length to Text relies
            ' on implicit conversion to string.
            If Len(TempString3) > NumberFieldDigits Then
                ComboBoxNumberFieldDigits.Text = Len(TempString3)
                NumberFieldDigits = Len(TempString3)
            End If
            TempString3 = Trim(MaskedTextBoxEndingPageNumber.Text)
            If Len(TempString3) > NumberFieldDigits Then
                ComboBoxNumberFieldDigits.Text = Len(TempString3)
                NumberFieldDigits = Len(TempString3)
            End If

            ' Zeros are prepended by comparing BeginningPageNumber against powers of ten while the
            ' digits come from the box text, so the field and box must hold the same number.
            ' Example: digits 4, page 7 and prefix "Lot_A" with Page checked gives "Lot A Page
            ' 0007".
            Select Case NumberFieldDigits

                Case 2
                    If BeginningPageNumber < 10 Then
                        OutputString = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    End If

                Case 3
                    If BeginningPageNumber < 10 Then
                        OutputString = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        If BeginningPageNumber < 100 Then
                            OutputString = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                        Else
                            OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                        End If
                    End If

                Case 4
                    If BeginningPageNumber < 10 Then
                        OutputString = TempString4 + "000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        If BeginningPageNumber < 100 Then
                            OutputString = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                        Else
                            If BeginningPageNumber < 1000 Then
                                OutputString = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                            Else
                                OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                            End If
                        End If
                    End If

                Case 5
                    If BeginningPageNumber < 10 Then
                        OutputString = TempString4 + "0000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        If BeginningPageNumber < 100 Then
                            OutputString = TempString4 + "000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                        Else
                            If BeginningPageNumber < 1000 Then
                                OutputString = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                            Else
                                If BeginningPageNumber < 10000 Then
                                    OutputString = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                                Else
                                    OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                                End If
                            End If
                        End If
                    End If

                ' Case Else handles 6 and any width widened past 6. It resets the combo to " 6"
                ' and pads to six digits; numbers of 100000 and above are printed without padding.
                Case Else
                    ComboBoxNumberFieldDigits.Text = Str(6)
                    If BeginningPageNumber < 10 Then
                        OutputString = TempString4 + "00000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        If BeginningPageNumber < 100 Then
                            OutputString = TempString4 + "0000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                        Else
                            If BeginningPageNumber < 1000 Then
                                OutputString = TempString4 + "000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                            Else
                                If BeginningPageNumber < 10000 Then
                                    OutputString = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                                Else
                                    If BeginningPageNumber < 100000 Then
                                        OutputString = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                                    Else
                                        OutputString = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                                    End If
                                End If
                            End If
                        End If
                    End If

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Builds only the user prefix, with underscores turned back into spaces and no "Page" word.
    ''' PrintDocument6, 7 and 8 draw its result.
    ''' </summary>
    Private Sub SetOutputStringTextOnly()

        '  Extract available text.

        TempString3 = TextBoxTextToPrecedePageNumber.Text
        If Len(TempString3) > 0 Then
            TempString4 = TempString3.Replace("_", " ")
        Else
            TempString4 = ""
        End If
        OutputStringTextOnly = TempString4

    End Sub

    ''' <summary>
    ''' Same padding rules as SetOutputString, but the prefix is only the optional "Page " word. The
    ''' user text is printed separately through OutputStringTextOnly.
    ''' </summary>
    Private Sub SetOutputStringNumberOnly()

        '  Adjust leading zeros.

        If CheckBoxPageText.Checked Then
            TempString4 = "Page" + " "
        Else
            TempString4 = ""
        End If

        If Not CheckBoxLeadingZeros.Checked Then
            OutputStringNumberOnly = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
        Else
            Try
                NumberFieldDigits = CInt(ComboBoxNumberFieldDigits.Text)
            Catch ex As Exception
                NumberFieldDigits = 6
                ComboBoxNumberFieldDigits.Text = Str(NumberFieldDigits)
            End Try

            If NumberFieldDigits < 2 Or NumberFieldDigits > 6 Then
                NumberFieldDigits = 6
            End If

            TempString3 = Trim(MaskedTextBoxBeginningPageNumber.Text)
            If Len(TempString3) > NumberFieldDigits Then
                ComboBoxNumberFieldDigits.Text = Len(TempString3)
                NumberFieldDigits = Len(TempString3)
            End If
            TempString3 = Trim(MaskedTextBoxEndingPageNumber.Text)
            If Len(TempString3) > NumberFieldDigits Then
                ComboBoxNumberFieldDigits.Text = Len(TempString3)
                NumberFieldDigits = Len(TempString3)
            End If

            ' Example: digits 5, page 42 and Page checked gives "Page 00042". A width of 6 or one
            ' widened past it falls to Case Else, which rewrites the combo to " 6".
            Select Case NumberFieldDigits

                Case 2
                    If BeginningPageNumber < 10 Then
                        OutputStringNumberOnly = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        OutputStringNumberOnly = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    End If

                Case 3
                    If BeginningPageNumber < 10 Then
                        OutputStringNumberOnly = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        If BeginningPageNumber < 100 Then
                            OutputStringNumberOnly = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                        Else
                            OutputStringNumberOnly = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                        End If
                    End If

                Case 4
                    If BeginningPageNumber < 10 Then
                        OutputStringNumberOnly = TempString4 + "000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        If BeginningPageNumber < 100 Then
                            OutputStringNumberOnly = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                        Else
                            If BeginningPageNumber < 1000 Then
                                OutputStringNumberOnly = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                            Else
                                OutputStringNumberOnly = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                            End If
                        End If
                    End If

                Case 5
                    If BeginningPageNumber < 10 Then
                        OutputStringNumberOnly = TempString4 + "0000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        If BeginningPageNumber < 100 Then
                            OutputStringNumberOnly = TempString4 + "000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                        Else
                            If BeginningPageNumber < 1000 Then
                                OutputStringNumberOnly = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                            Else
                                If BeginningPageNumber < 10000 Then
                                    OutputStringNumberOnly = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                                Else
                                    OutputStringNumberOnly = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                                End If
                            End If
                        End If
                    End If

                Case Else
                    ComboBoxNumberFieldDigits.Text = Str(6)
                    If BeginningPageNumber < 10 Then
                        OutputStringNumberOnly = TempString4 + "00000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                    Else
                        If BeginningPageNumber < 100 Then
                            OutputStringNumberOnly = TempString4 + "0000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                        Else
                            If BeginningPageNumber < 1000 Then
                                OutputStringNumberOnly = TempString4 + "000" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                            Else
                                If BeginningPageNumber < 10000 Then
                                    OutputStringNumberOnly = TempString4 + "00" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                                Else
                                    If BeginningPageNumber < 100000 Then
                                        OutputStringNumberOnly = TempString4 + "0" + Trim(MaskedTextBoxBeginningPageNumber.Text)
                                    Else
                                        OutputStringNumberOnly = TempString4 + Trim(MaskedTextBoxBeginningPageNumber.Text)
                                    End If
                                End If
                            End If
                        End If
                    End If

            End Select

        End If

    End Sub

End Class

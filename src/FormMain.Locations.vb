Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Places the text (or the whole label when text and number share a place) on a printed page,
    ''' in the printer's hundredths of an inch. Subtracting the hard margins turns the paper
    ''' position into Graphics coordinates.
    ''' </summary>
    Private Sub SetLocationXY()
        Drawpoint.X = HorizontalLocation(RadioButtonLeftEdgeText, RadioButtonLeftMarginText, RadioButtonMidLeftText, RadioButtonCenterText, RadioButtonMidRightText, RadioButtonRightMarginText, NumericUpDownText, TextWidth, 100) - LeftHardMargin
        SetLocationY()
    End Sub

    ''' <summary>
    ''' Places the number on a printed page; the PrintPage handlers draw it at Drawpoint too.
    ''' </summary>
    Private Sub SetLocationXYNumberOnly()
        Drawpoint.X = HorizontalLocation(RadioButtonLeftEdgeNumbers, RadioButtonLeftMarginNumbers, RadioButtonMidLeftNumbers, RadioButtonCenterNumbers, RadioButtonMidRightNumbers, RadioButtonRightMarginNumbers, NumericUpDownNumbers, TextWidth, 100) - LeftHardMargin
        SetLocationY()
    End Sub

    ''' <summary>
    ''' The bottom of the text stands the inches-from-bottom value above the bottom edge of the
    ''' paper, so every page of a run gets the same height.
    ''' </summary>
    Private Sub SetLocationY()
        InchesFromBottom = CSng(MaskedTextBoxInchesFromBottom.Text)
        Drawpoint.Y = PaperLength - (100 * InchesFromBottom) - TextHeight - BottomHardMargin
    End Sub

    ''' <summary>
    ''' Places the text (or the whole label) on a PDF page, in points from the page's bottom-left
    ''' corner; the offset is the text's baseline, so the descent is added to lift its bottom to
    ''' the inches-from-bottom value.
    ''' </summary>
    Private Sub SetLocationXYForPDF()
        HorizontalOffset1 = LeftPageBoundary + HorizontalLocation(RadioButtonLeftEdgeText, RadioButtonLeftMarginText, RadioButtonMidLeftText, RadioButtonCenterText, RadioButtonMidRightText, RadioButtonRightMarginText, NumericUpDownText, TextWidthPDF, 72)
        InchesFromBottom = CSng(MaskedTextBoxInchesFromBottom.Text)
        VerticalOffset = BottomPageBoundary + (72 * InchesFromBottom) + (TextHeightPDF * Drawfont.FontFamily.GetCellDescent(Drawfont.Style) / Drawfont.FontFamily.GetLineSpacing(Drawfont.Style))
    End Sub

    ''' <summary>
    ''' Places the number on a PDF page, in points from the page's left edge.
    ''' </summary>
    Private Sub SetLocationXYNumberOnlyForPDF()
        HorizontalOffset2 = LeftPageBoundary + HorizontalLocation(RadioButtonLeftEdgeNumbers, RadioButtonLeftMarginNumbers, RadioButtonMidLeftNumbers, RadioButtonCenterNumbers, RadioButtonMidRightNumbers, RadioButtonRightMarginNumbers, NumericUpDownNumbers, TextWidthPDF, 72)
    End Sub

    ''' <summary>
    ''' Left end of a string Width wide at the chosen place across an 8-1/2 inch page, with Inch
    ''' units to the inch. Right Edge is the choice left when none of the others is checked. Each
    ''' increment step moves it a tenth of an inch left (-) or right (+).
    ''' </summary>
    Private Function HorizontalLocation(ByVal LeftEdge As RadioButton, ByVal LeftMargin As RadioButton, ByVal MidLeft As RadioButton, ByVal Center As RadioButton, ByVal MidRight As RadioButton, ByVal RightMargin As RadioButton, ByVal Increment As NumericUpDown, ByVal Width As Single, ByVal Inch As Single) As Single
        Dim PageWidth As Single = 8.5 * Inch
        Dim X As Single

        If LeftEdge.Checked Then
            X = 0
        ElseIf LeftMargin.Checked Then
            X = Inch
        ElseIf MidLeft.Checked Then
            X = (PageWidth / 4) - (Width / 2)
        ElseIf Center.Checked Then
            X = (PageWidth / 2) - (Width / 2)
        ElseIf MidRight.Checked Then
            X = (PageWidth * 3 / 4) - (Width / 2)
        ElseIf RightMargin.Checked Then
            X = PageWidth - Inch - Width
        Else
            X = PageWidth - Width
        End If

        Return X + (Increment.Value * Inch / 10)
    End Function

    ''' <summary>
    ''' True when the text's and the number's horizontal choices are the same place, as the two
    ''' print buttons decide it.
    ''' </summary>
    Private Sub CheckForTextAndNumberAtSameLocation()
        TextAndNumberAtSameLocation = (RadioButtonLeftEdgeText.Checked And RadioButtonLeftEdgeNumbers.Checked) _
            Or (RadioButtonLeftMarginText.Checked And RadioButtonLeftMarginNumbers.Checked) _
            Or (RadioButtonMidLeftText.Checked And RadioButtonMidLeftNumbers.Checked) _
            Or (RadioButtonCenterText.Checked And RadioButtonCenterNumbers.Checked) _
            Or (RadioButtonMidRightText.Checked And RadioButtonMidRightNumbers.Checked) _
            Or (RadioButtonRightMarginText.Checked And RadioButtonRightMarginNumbers.Checked) _
            Or (RadioButtonRightEdgeText.Checked And RadioButtonRightEdgeNumbers.Checked)
    End Sub

End Class

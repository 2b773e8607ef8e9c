<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Paper pages, printed through the PDF printer; positions in points from the page's top-left corner.</summary>
Public Class PaperTests
    Inherits WindowTest
    ''' <summary>
    ''' Hundredth turns the program's hundredths of an inch into the printed PDF's points, 0.72
    ''' each, so 750 hundredths (7.5 inches) is 540 points.
    ''' </summary>
    <Fact>
    Sub PrintNextPrintsTheLabelWhereChosenAndSteps()
        Dim Main As FormMain = NewMainForm()
        Main.MaskedTextBoxBeginningPageNumber.Text = "7"
        ' The masked field holds inches with two decimals, so "0100" is 1.00 inch above the bottom
        ' edge.
        Main.MaskedTextBoxInchesFromBottom.Text = "0100"
        ' PrintWith empties the printer's output folder, clicks, presses OK in the print dialog,
        ' waits for the queue to drain and returns the words of every printed file in write order.
        Dim Words = PrintWith(Main.ButtonPrintNext, PrintOk)

        ' The bottom check counts the page as 1099 hundredths high, so 1 inch up is 999 × 0.72 =
        ' 719.28 points, with 8 points of slack above it.
        Assert.Equal({"Demo", "7"}, Words.Select(Function(w) w.Text))
        ' Right Margin: the label ends 1 inch from the right edge of the 8-1/2 inch page.
        Assert.InRange(Words(1).Right, 750 * Hundredth - 6, 750 * Hundredth + 1)
        ' Its bottom stands 1 inch above the bottom of the 11 inch page.
        Assert.InRange(Words(1).Bottom, (1099 - 100) * Hundredth - 8, (1099 - 100) * Hundredth)
        ' After one page the beginning number steps from 7 to 8, so the next press prints the
        ' following page.
        Assert.Equal("8", Main.MaskedTextBoxBeginningPageNumber.Text)
    End Sub

    <Fact>
    Sub PrintNextPutsTextAndNumberAtTheirOwnPlaces()
        ' Left Margin sits 1 inch in, and -5 steps of 0.1 inch take it to 50 hundredths. Centre is
        ' 425 hundredths, half of 8.5 inches.
        Dim Main As FormMain = NewMainForm()
        Main.RadioButtonLeftMarginText.Checked = True
        Main.NumericUpDownText.Value = -5
        Main.RadioButtonCenterNumbers.Checked = True
        Main.CheckBoxPageText.Checked = True
        ' The checked box adds "Page" before the number.
        Dim Words = PrintWith(Main.ButtonPrintNext, PrintOk)

        Assert.Equal({"Demo", "Page", "1"}, Words.Select(Function(w) w.Text))
        ' Left Margin moved 5 steps of 1/10 inch to the left: half an inch in.
        Assert.InRange(Words(0).Left, 50 * Hundredth, 50 * Hundredth + 3)
        ' The number part, "Page 1", is centred on the page.
        Assert.InRange((Words(1).Left + Words(2).Right) / 2, 425 * Hundredth - 4, 425 * Hundredth + 4)
    End Sub

    <Fact>
    Sub PrintAllCountsUpDownOrPrintsOnePage()
        ' Pages 3 to 5 print one to a page, so the words' Page field runs 1, 2, 3 across the
        ' printed output.
        Dim Main As FormMain = NewMainForm()
        Main.MaskedTextBoxBeginningPageNumber.Text = "3"
        Main.MaskedTextBoxEndingPageNumber.Text = "5"
        Dim Words = PrintWith(Main.ButtonPrintAll, PrintOk)
        Assert.Equal({"3", "4", "5"}, Words.Where(Function(w) w.Text <> "Demo").Select(Function(w) w.Text))
        Assert.Equal({1, 2, 3}, Words.Where(Function(w) w.Text <> "Demo").Select(Function(w) w.Page))
        ' Every page's number at the same place.
        Assert.Single(Words.Where(Function(w) w.Text <> "Demo").Select(Function(w) Math.Round(w.Bottom)).Distinct())
        ' Counting up, the beginning field moves one past the ending number: 5 + 1 = 6.
        Assert.Equal("6", Main.MaskedTextBoxBeginningPageNumber.Text)

        ' Equal beginning and ending numbers print a single page and still step the beginning from
        ' 9 to 10.
        Main.MaskedTextBoxBeginningPageNumber.Text = "9"
        Main.MaskedTextBoxEndingPageNumber.Text = "9"
        Words = PrintWith(Main.ButtonPrintAll, PrintOk)
        Assert.Equal({"Demo", "9"}, Words.Select(Function(w) w.Text))
        Assert.Equal("10", Main.MaskedTextBoxBeginningPageNumber.Text)

        ' When the beginning is above the ending, the count goes down 5, 4, 3, and the ending
        ' field moves one below the last page: 3 − 1 = 2.
        Main.MaskedTextBoxBeginningPageNumber.Text = "5"
        Main.MaskedTextBoxEndingPageNumber.Text = "3"
        Words = PrintWith(Main.ButtonPrintAll, PrintOk)
        Assert.Equal({"5", "4", "3"}, Words.Where(Function(w) w.Text <> "Demo").Select(Function(w) w.Text))
        Assert.Equal("2", Main.MaskedTextBoxEndingPageNumber.Text)
    End Sub

    <Fact>
    Sub PrintAllWithTextApartPrintsEachPagesNumber()
        ' Text at the left edge starts within 3 points of x = 0.
        Dim Main As FormMain = NewMainForm()
        Main.RadioButtonLeftEdgeText.Checked = True
        Main.MaskedTextBoxBeginningPageNumber.Text = "1"
        Main.MaskedTextBoxEndingPageNumber.Text = "2"
        Dim Words = PrintWith(Main.ButtonPrintAll, PrintOk)
        Assert.Equal({"Demo", "1", "Demo", "2"}, Words.Select(Function(w) w.Text))
        Assert.InRange(Words(0).Left, 0, 3)
        ' The numbers end at the Right Margin, counting up and counting down.
        Assert.All({Words(1), Words(3)}, Sub(w) Assert.InRange(w.Right, 750 * Hundredth - 6, 750 * Hundredth + 1))

        Main.MaskedTextBoxBeginningPageNumber.Text = "2"
        Main.MaskedTextBoxEndingPageNumber.Text = "1"
        Words = PrintWith(Main.ButtonPrintAll, PrintOk)
        Assert.Equal({"Demo", "2", "Demo", "1"}, Words.Select(Function(w) w.Text))
        Assert.All({Words(1), Words(3)}, Sub(w) Assert.InRange(w.Right, 750 * Hundredth - 6, 750 * Hundredth + 1))
    End Sub

    <Fact>
    Sub PrintingStopsOnBadNumbersOrACancelledDialog()
        ' Click fails on any dialog it was not given an answer for, so each step proves that only
        ' the error message box opened.
        Dim Main As FormMain = NewMainForm()
        Main.MaskedTextBoxBeginningPageNumber.Text = ""
        Click(Main.ButtonPrintNext, MessageOk)
        Assert.Equal({"ERROR - Invalid Data - Beginning Page Number"}, Messages)

        ' The ending field is still blank on the new form, so Print All stops on it even though
        ' the beginning is valid.
        Main.MaskedTextBoxBeginningPageNumber.Text = "4"
        Click(Main.ButtonPrintAll, MessageOk)
        Assert.Equal({"ERROR - Invalid Data - Ending Page Number"}, Messages)

        ' Cancelling the print dialog leaves the beginning number at 4 instead of stepping it.
        Click(Main.ButtonPrintNext, PrintCancel)
        Assert.Equal("4", Main.MaskedTextBoxBeginningPageNumber.Text)
    End Sub

    <Fact>
    Sub FontAndPaperSizeSetTheHighestInchesFromBottom()
        Dim Main As FormMain = NewMainForm()
        Main.RadioButtonPaperSize2.Checked = True
        Assert.Matches("Max = 13\.\d\d\)$", Main.LabelInchesFromBottom.Text)
        ' 13.50 fits paper size 2, but paper size 1 has a maximum starting with 10., so switching
        ' paper pulls the field down to that maximum.
        Main.MaskedTextBoxInchesFromBottom.Text = "1350"

        Main.RadioButtonPaperSize1.Checked = True
        Dim Max As String = Regex.Match(Main.LabelInchesFromBottom.Text, "Max = ([\d.]+)\)").Groups(1).Value
        Assert.StartsWith("10.", Max)
        Assert.Equal(CDbl(Max), CDbl(Main.MaskedTextBoxInchesFromBottom.Text))

        ' The font dialog's size list is the one showing 12. Picking 72 lowers the maximum by more
        ' than half an inch, and the field follows it down.
        Click(Main.ButtonSelectFont, Sub(d)
                                         Dim Sizes = d.Controls.OfType(Of ListBox)().First(Function(l) l.Text = "12")
                                         Sizes.SelectedIndex = Sizes.Items.Cast(Of Object)().ToList().FindIndex(Function(i) i.ToString() = "72")
                                         Press(d, "OK")
                                     End Sub)
        Dim Bigger As String = Regex.Match(Main.LabelInchesFromBottom.Text, "Max = ([\d.]+)\)").Groups(1).Value
        Assert.True(CDbl(Bigger) < CDbl(Max) - 0.5, Bigger & " should be lower than " & Max)
        Assert.Equal(CDbl(Bigger), CDbl(Main.MaskedTextBoxInchesFromBottom.Text))

        ' A blank field is left blank, and the highest value still follows.
        Main.MaskedTextBoxInchesFromBottom.Text = ""
        Main.RadioButtonPaperSize2.Checked = True
        Assert.Matches("Max = 12\.\d\d\)$", Main.LabelInchesFromBottom.Text)
        ' The trim drops the spaces and point that the mask shows, so a blank value compares as
        ' empty.
        Click(Main.ButtonSelectFont, Sub(d) Press(d, "OK"))
        Assert.Equal("", Main.MaskedTextBoxInchesFromBottom.Text.Trim(" "c, "."c))
    End Sub
End Class

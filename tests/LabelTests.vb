''' <summary>The two label sheets, printed through the PDF printer.</summary>
Public Class LabelTests
    Inherits WindowTest
    ''' <summary>Picks the start label in Form2 or Form3 as a user does and presses Print.</summary>
    Private Shared Function StartAt(ByVal Cell As Func(Of Form, Control)) As Action(Of Form)
        ' The returned step runs on the open label dialog: it clicks the chosen start cell, then
        ' presses Print.
        Return Sub(d)
                   Raise(Cell(d), "OnClick")
                   Press(d, "Print")
               End Sub
    End Function

    Private Shared Function NumbersPrintedWith(ByVal Button As Button, ByVal ParamArray Steps As Action(Of Form)()) As List(Of Word)
        ' Words reading "Demo" are dropped, so only the printed label numbers are left to check.
        Return PrintWith(Button, Steps).Where(Function(w) w.Text <> "Demo").ToList()
    End Function

    ''' <summary>Asserts that a number is centred on the label at that column and row.</summary>
    Private Shared Sub AssertOnLabel(ByVal Number As Word, ByVal Column As Integer, ByVal Row As Integer, ByVal Width As Integer, ByVal Height As Integer, ByVal Space As Integer)
        ' The column's centre in hundredths of an inch, after Column gaps and the labels before
        ' it. For example, column 2 with width 175 and space 25 gives 2*25 + 175 + 87.5 = 312.5.
        Dim Centre As Double = Column * Space + (Column - 1) * Width + Width / 2
        ' The number's right edge must fall between its label's centre and right edge (312.5 to
        ' 400 hundredths in the example), scaled by Hundredth.
        Assert.InRange(Number.Right, Centre * Hundredth, (Centre + Width / 2) * Hundredth)
        ' The vertical middle must sit within 3 of the label's middle, counted below a
        ' 50-hundredth top margin. For example, row 2 of height 50 gives 50 + 50 + 25 = 125.
        Assert.InRange((Number.Top + Number.Bottom) / 2, (50 + (Row - 1) * Height + Height / 2) * Hundredth - 3, (50 + (Row - 1) * Height + Height / 2) * Hundredth + 3)
    End Sub

    <Fact>
    Sub HalfInchLabelsPrintOnTheChosenLabelAndRunOverSheets()
        Dim Main As FormMain = NewMainForm()
        Main.RadioButtonLabels1.Checked = True
        Main.MaskedTextBoxBeginningPageNumber.Text = "5"
        ' On the four-column sheet, TextBox6 is label 6, which is column 2 of row 2.
        Dim Numbers = NumbersPrintedWith(Main.ButtonPrintNext, StartAt(Function(d) CType(d, Form2).TextBox6), PrintOk)
        Assert.Equal({"5"}, Numbers.Select(Function(w) w.Text))
        AssertOnLabel(Numbers(0), 2, 2, 175, 50, 25)
        ' After printing one label from label 6, Form2 offers label 7 as the next start.
        Assert.Equal("7", ezBates_5._2_Demo.My.MyProject.Forms.Form2.MaskedTextBox1.Text)
        Assert.Equal("00.10", Main.MaskedTextBoxInchesFromBottom.Text)

        Main.MaskedTextBoxBeginningPageNumber.Text = "1"
        Main.MaskedTextBoxEndingPageNumber.Text = "4"
        ' The run goes to the printer picked in the print dialog.
        Dim LastJob As Integer = LastJobOn("PDF2")
        ' Label 79 is column 3 of row 20, the last row. Pages 1 and 2 take labels 79 and 80, and
        ' pages 3 and 4 run onto the top row of a second sheet.
        Numbers = NumbersPrintedWith(Main.ButtonPrintAll, StartAt(Function(d) CType(d, Form2).TextBox79), PrintOn("PDF2"))
        Assert.True(LastJobOn("PDF2") > LastJob, "not printed on PDF2")
        Assert.Equal({"1", "2", "3", "4"}, Numbers.Select(Function(w) w.Text))
        Assert.Equal({1, 1, 2, 2}, Numbers.Select(Function(w) w.Page))
        AssertOnLabel(Numbers(0), 3, 20, 175, 50, 25)
        AssertOnLabel(Numbers(1), 4, 20, 175, 50, 25)
        AssertOnLabel(Numbers(2), 1, 1, 175, 50, 25)
        AssertOnLabel(Numbers(3), 2, 1, 175, 50, 25)
        ' Two labels of the second sheet were used, so Form2 next offers label 3.
        Assert.Equal("3", ezBates_5._2_Demo.My.MyProject.Forms.Form2.MaskedTextBox1.Text)
    End Sub

    <Fact>
    Sub InchLabelsPrintOnTheChosenLabelAndRunOverSheets()
        Dim Main As FormMain = NewMainForm()
        Main.RadioButtonLabels2.Checked = True
        ' Cells is counted from zero here: Cells(3) is label 4, the first of row 2 on the
        ' three-column sheet, so label 5 is offered next.
        Dim Numbers = NumbersPrintedWith(Main.ButtonPrintNext, StartAt(Function(d) CType(d, Form3).Cells(3)), PrintOk)
        Assert.Equal({"1"}, Numbers.Select(Function(w) w.Text))
        AssertOnLabel(Numbers(0), 1, 2, 262, 100, 4)
        Assert.Equal("5", ezBates_5._2_Demo.My.MyProject.Forms.Form3.MaskedTextBox1.Text)

        Main.MaskedTextBoxBeginningPageNumber.Text = "1"
        Main.MaskedTextBoxEndingPageNumber.Text = "3"
        Dim LastJob As Integer = LastJobOn("PDF2")
        ' Cells(28) is label 29, column 2 of row 10. Label 30 ends the sheet, and page 3 starts
        ' the next one.
        Numbers = NumbersPrintedWith(Main.ButtonPrintAll, StartAt(Function(d) CType(d, Form3).Cells(28)), PrintOn("PDF2"))
        Assert.True(LastJobOn("PDF2") > LastJob, "not printed on PDF2")
        Assert.Equal({"1", "2", "3"}, Numbers.Select(Function(w) w.Text))
        Assert.Equal({1, 1, 2}, Numbers.Select(Function(w) w.Page))
        AssertOnLabel(Numbers(0), 2, 10, 262, 100, 4)
        AssertOnLabel(Numbers(1), 3, 10, 262, 100, 4)
        AssertOnLabel(Numbers(2), 1, 1, 262, 100, 4)
        Assert.Equal("2", ezBates_5._2_Demo.My.MyProject.Forms.Form3.MaskedTextBox1.Text)
    End Sub

    <Fact>
    Sub Form3RejectsALabelNumberOutOfRange()
        Dim Main As FormMain = NewMainForm()
        Main.RadioButtonLabels2.Checked = True
        Dim Type As Func(Of String, Action(Of Form)) = Function(Text) Sub(d)
                                                                          CType(d, Form3).MaskedTextBox1.Text = Text
                                                                          Press(d, "Print")
                                                                      End Sub
        ' Both "31" and an empty entry are rejected, each with a message that MessageOk dismisses.
        ' Cancel then closes the dialog without printing.
        Click(Main.ButtonPrintNext, Type("31"), MessageOk, Type(""), MessageOk, Sub(d) Press(d, "Cancel"))
        Assert.Equal({"ERROR - Label Number Must Be Within Range Of 1 To 30", "ERROR - Invalid Label Number"}, Messages)
        Assert.Equal(DialogResult.Cancel, ezBates_5._2_Demo.My.MyProject.Forms.Form3.DialogResult)
        Assert.Equal("00.10", Main.MaskedTextBoxInchesFromBottom.Text)
    End Sub
End Class

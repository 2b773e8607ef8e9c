''' <summary>The PDF project list and the two saves, on PDF files the test makes.</summary>
Public Class PdfTests
    Inherits WindowTest
    ''' <summary>
    ''' Each test gets its own instance of the class, so the GUID gives each test a fresh temporary
    ''' folder for the PDFs it makes and saves.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ezbates-" & Guid.NewGuid().ToString("N"))).FullName

    ''' <summary>A PDF file of blank Letter pages.</summary>
    Private Function MakePdf(ByVal Name As String, ByVal Pages As Integer) As String
        ' Letter pages are 612 × 792 points, which the placement checks below use directly,
        ' without Hundredth.
        Dim File As String = Path.Combine(Folder, Name)
        Using Document As New PdfDocument()
            For Page As Integer = 1 To Pages
                Document.AddPage().Size = PdfSharpCore.PageSize.Letter
            Next
            Document.Save(File)
        End Using
        Return File
    End Function

    Private Function ProjectOfTwoFiles(ByVal Main As FormMain) As String()
        ' These are one page and two pages, three in all. ChooseFiles quotes the two paths and
        ' joins them with a space in the Open dialog's name box.
        Dim Files As String() = {MakePdf("first.pdf", 1), MakePdf("second.pdf", 2)}
        Click(Main.AddPDFFileButton, ChooseFiles("Open", Files))
        Return Files
    End Function

    Private Shared Function PageCount(ByVal PdfFile As String) As Integer
        ' Counts "<page " elements in pdftotext's bounding-box output, which works for pages that
        ' carry no words.
        Return Regex.Matches(Printed.Run("pdftotext", "-bbox """ & PdfFile & """ -"), "<page ").Count
    End Function

    <Fact>
    Sub AddPdfFilesPutsThemInTheListInOrder()
        ' The files are listed in the order chosen, and the label counts them.
        Dim Main As FormMain = NewMainForm()
        Dim Files = ProjectOfTwoFiles(Main)
        Assert.Equal(Files, Main.ListBoxPDFFilesInProject.Items.Cast(Of String)())
        Assert.Equal("PDF File Numbering - 2 Files In Project", Main.LabelPDFFileNumbering.Text)

        ' Cancelling the Open dialog adds nothing.
        Click(Main.AddPDFFileButton, Sub(d) Press(d, "Cancel"))
        Assert.Equal(2, Main.ListBoxPDFFilesInProject.Items.Count)
    End Sub

    <Fact>
    Sub SaveProjectNumbersEveryPageInOrderAndClearsTheList()
        Dim Main As FormMain = NewMainForm()
        ProjectOfTwoFiles(Main)
        ' This is 1.00 inch, so each label's bottom should be 792 − 72 = 720 points down the page.
        Main.MaskedTextBoxInchesFromBottom.Text = "0100"
        Dim Output As String = Path.Combine(Folder, "numbered.pdf")
        ' The Save dialog takes the output path, and MessageOk records the report text before
        ' pressing OK.
        Click(Main.SavePDFButton, ChooseFiles("Save", Output), MessageOk)

        Dim Words = Printed.WordsOf(Output)
        Assert.Equal({"Demo", "1", "Demo", "2", "Demo", "3"}, Words.Select(Function(w) w.Text))
        Assert.Equal({1, 1, 2, 2, 3, 3}, Words.Select(Function(w) w.Page))
        ' Right Margin: the label ends 1 inch from the right edge; its bottom stands 1 inch up.
        Assert.All(Words.Where(Function(w) w.Text <> "Demo"), Sub(w) Assert.InRange(w.Right, 540 - 5, 540 + 5))
        ' The right edge of each number is at 612 − 72 = 540 points.
        Assert.All(Words, Sub(w) Assert.InRange(w.Bottom, 792 - 72 - 2, 792 - 72 + 2))
        ' Three pages numbered from 1 leave both the beginning and ending fields at 4.
        Assert.Equal({"4", "4"}, {Main.MaskedTextBoxBeginningPageNumber.Text, Main.MaskedTextBoxEndingPageNumber.Text})
        ' A numbered save clears the project list.
        Assert.Empty(Main.ListBoxPDFFilesInProject.Items)
        Assert.Equal("PDF File Numbering - No Files In Project", Main.LabelPDFFileNumbering.Text)
        Assert.Equal({"3 Pages Numbered And Stored As Merged PDF File In " & vbCrLf & Output}, Messages)
    End Sub

    <Fact>
    Sub SaveProjectPlacesTextAndNumberApart()
        Dim Main As FormMain = NewMainForm()
        ' Text goes to the Left Margin at 72 points. Numbers are centred at 612 / 2 = 306, and 10
        ' steps of 0.1 inch move them another 72 points, to 378.
        ProjectOfTwoFiles(Main)
        Main.RadioButtonLeftMarginText.Checked = True
        Main.RadioButtonCenterNumbers.Checked = True
        Main.NumericUpDownNumbers.Value = 10
        Dim Output As String = Path.Combine(Folder, "apart.pdf")
        Click(Main.SavePDFButton, ChooseFiles("Save", Output), MessageOk)

        Dim Words = Printed.WordsOf(Output)
        Assert.Equal({"Demo", "1", "Demo", "2", "Demo", "3"}, Words.Select(Function(w) w.Text))
        Assert.All(Words.Where(Function(w) w.Text = "Demo"), Sub(w) Assert.InRange(w.Left, 72, 72 + 1))
        ' Centred, then moved 10 steps of 1/10 inch to the right.
        Assert.All(Words.Where(Function(w) w.Text <> "Demo"), Sub(w) Assert.InRange((w.Left + w.Right) / 2, 306 + 72 - 3, 306 + 72 + 3))
    End Sub

    <Fact>
    Sub CleanCopyMergesThePagesWithoutStamps()
        ' The clean merge makes one file of 3 pages with no words on it, keeps the list and leaves
        ' the page numbers alone.
        Dim Main As FormMain = NewMainForm()
        Dim Files = ProjectOfTwoFiles(Main)
        Dim Output As String = Path.Combine(Folder, "clean.pdf")
        Click(Main.MergePDFFilesToolStripMenuItem, ChooseFiles("Save", Output), MessageOk)

        Assert.Equal(3, PageCount(Output))
        Assert.Empty(Printed.WordsOf(Output))
        Assert.Equal(Files, Main.ListBoxPDFFilesInProject.Items.Cast(Of String)())
        Assert.Equal("1", Main.MaskedTextBoxBeginningPageNumber.Text)
    End Sub

    <Fact>
    Sub SavesWarnWhenTheListIsEmpty()
        ' Click clears Messages first, so the assertion sees only the merge's message. The save's
        ' message was checked by its own Click.
        Dim Main As FormMain = NewMainForm()
        Click(Main.SavePDFButton, MessageOk)
        Click(Main.MergePDFFilesToolStripMenuItem, MessageOk)
        Assert.Equal({"No PDF Files Have Been Added To The Project"}, Messages)
    End Sub

    ''' <summary>Double-clicks a file of the list and answers Form5 as a user does.</summary>
    Private Shared Sub EditFile(ByVal Main As FormMain, ByVal Index As Integer, ByVal Answer As Action(Of Form5))
        ' Selecting the index first tells the double-click which file Form5 edits. The answer
        ' casts the dialog to reach its controls.
        Main.ListBoxPDFFilesInProject.SelectedIndex = Index
        Click(Main.ListBoxPDFFilesInProject, Sub(d) Answer(CType(d, Form5)))
    End Sub

    <Fact>
    Sub EditListRemovesOrMovesAFileOrChangesNothing()
        Dim Main As FormMain = NewMainForm()
        ' Only the list is edited here, so the names need not be real files. NumericUpDownText is
        ' set to show that editing leaves it alone.
        Main.ListBoxPDFFilesInProject.Items.AddRange({"a.pdf", "b.pdf", "c.pdf", "d.pdf"})
        Main.NumericUpDownText.Value = 3

        ' Moving b, at index 1, to the highest position puts it last.
        EditFile(Main, 1, Sub(d)
                              d.RadioButtonMoveFileUpOrDown.Checked = True
                              d.NumericUpDown1.Value = d.NumericUpDown1.Maximum
                              d.ButtonEdit.PerformClick()
                          End Sub)
        Assert.Equal({"a.pdf", "c.pdf", "d.pdf", "b.pdf"}, Main.ListBoxPDFFilesInProject.Items.Cast(Of String)())
        Assert.Equal(3D, Main.NumericUpDownText.Value)

        ' Index 2 now holds d, and moving it to the lowest position puts it first.
        EditFile(Main, 2, Sub(d)
                              d.RadioButtonMoveFileUpOrDown.Checked = True
                              d.NumericUpDown1.Value = d.NumericUpDown1.Minimum
                              d.ButtonEdit.PerformClick()
                          End Sub)
        Assert.Equal({"d.pdf", "a.pdf", "c.pdf", "b.pdf"}, Main.ListBoxPDFFilesInProject.Items.Cast(Of String)())

        EditFile(Main, 0, Sub(d) d.ButtonCancel.PerformClick())
        Assert.Equal({"d.pdf", "a.pdf", "c.pdf", "b.pdf"}, Main.ListBoxPDFFilesInProject.Items.Cast(Of String)())

        ' Removing index 3, b, also updates the count label.
        EditFile(Main, 3, Sub(d)
                              d.RadioButtonRemovePDFFileFromProject.Checked = True
                              d.ButtonEdit.PerformClick()
                          End Sub)
        Assert.Equal({"d.pdf", "a.pdf", "c.pdf"}, Main.ListBoxPDFFilesInProject.Items.Cast(Of String)())
        Assert.Equal("PDF File Numbering - 3 Files In Project", Main.LabelPDFFileNumbering.Text)
        Assert.Equal(3D, Main.NumericUpDownText.Value)
    End Sub

    ''' <summary>Saves a two-page project through the button and gives the words stamped on it.</summary>
    Private Function SaveTwoPages(ByVal Main As FormMain) As String()
        ' Each call adds a fresh two-page file, because every numbered save clears the list. The
        ' GUID keeps the outputs from overwriting one another.
        Click(Main.AddPDFFileButton, ChooseFiles("Open", MakePdf("two.pdf", 2)))
        Dim Output As String = Path.Combine(Folder, Guid.NewGuid().ToString("N") & ".pdf")
        Click(Main.SavePDFButton, ChooseFiles("Save", Output), MessageOk)
        Return Printed.WordsOf(Output).Select(Function(w) w.Text).ToArray()
    End Function

    <Fact>
    Sub NumbersGetLeadingZerosAWiderFieldAndPage()
        Dim Main As FormMain = NewMainForm()
        ' Leading zeros pad 7 and 8 to the 3 digits chosen.
        Main.MaskedTextBoxBeginningPageNumber.Text = "7"
        Main.CheckBoxLeadingZeros.Checked = True
        Main.ComboBoxNumberFieldDigits.Text = "3"
        Assert.Equal({"Demo", "007", "Demo", "008"}, SaveTwoPages(Main))

        ' The field widens to the ending number's digits, and stays so.
        Main.MaskedTextBoxBeginningPageNumber.Text = "7"
        Main.MaskedTextBoxEndingPageNumber.Text = "1000"
        Main.ComboBoxNumberFieldDigits.Text = "2"
        Assert.Equal({"Demo", "0007", "Demo", "0008"}, SaveTwoPages(Main))
        Assert.Equal("4", Main.ComboBoxNumberFieldDigits.Text)

        ' An unreadable or too wide field falls back to 6 digits; "Page" stands before the number.
        Main.MaskedTextBoxBeginningPageNumber.Text = "7"
        ' An unreadable field width falls back to 6 digits.
        Main.ComboBoxNumberFieldDigits.Text = "x"
        Main.CheckBoxPageText.Checked = True
        Assert.Equal({"Demo", "Page", "000007", "Demo", "Page", "000008"}, SaveTwoPages(Main))
        Main.MaskedTextBoxBeginningPageNumber.Text = "7"
        ' A width of 9 also falls back to 6. Left-edge text with centred numbers keeps the same
        ' word order.
        Main.ComboBoxNumberFieldDigits.Text = "9"
        Main.RadioButtonLeftEdgeText.Checked = True
        Main.RadioButtonCenterNumbers.Checked = True
        Assert.Equal({"Demo", "Page", "000007", "Demo", "Page", "000008"}, SaveTwoPages(Main))
    End Sub
End Class

Option Strict Off
Option Explicit On

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ' This procedure adds bates numbering to a multiple page pdf file
    Private Sub SavePDFButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePDFButton.Click
        ' A fixed path that holds the running merge between files. The merge-only handler uses the
        ' same path.
        Dim InputFile As String = "C:\ezbtemp\ezbtempfile.pdf"
        Dim PdfPageNumber As Integer
        Dim OutputFile, StringInputFile, StringInputFile2 As String
        ContinueFlag = True

        'verify beginning and ending page numbers before proceeding
        Try
            ' With Option Strict Off the Text is converted implicitly, so empty, non-numeric or
            ' out-of-range Integer input throws here. Only the beginning number is parsed, and the
            ' ending box is only written later.
            BeginningPageNumber = MaskedTextBoxBeginningPageNumber.Text
        Catch ex As Exception 'display error message if data entry is not in a valid format for beginning page number only 
            MessageBox.Show("ERROR - Invalid Data - Beginning Page Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ContinueFlag = False
        End Try

        If ContinueFlag = True Then
            ' An empty list shows a message instead of opening the save dialog.
            If ListBoxPDFFilesInProject.Items.Count > 0 Then 'check to insure that a file has been loaded into the project
                'set values for the bottom and left boundaries of the work area on the page 
                BottomPageBoundary = 0
                LeftPageBoundary = 0

                SaveFileDialog1.Title = "Save New PDF File"
                SaveFileDialog1.FileName = ""
                SaveFileDialog1.Filter = "pdf files (*.pdf)|*.pdf|All files (*.*)|*.*"

                ' A cancelled dialog returns before any file is read, leaving the project list and
                ' page numbers unchanged.
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then 'insure that file is saved prior to proceeding - prevents aborted processing
                    ' setup parameters for the progress bar
                    ProgressBar1.Minimum = 0
                    ProgressBar1.Maximum = ListBoxPDFFilesInProject.Items.Count + 1
                    ProgressBar1.Value = 0
                    ProgressBar1.Visible = True
                    ProgressBar1.PerformStep()

                    ' Create a new PDF document object
                    Dim NewPDFFile As EO.Pdf.PdfDocument
                    ' Load PDF files in the listbox into a single file
                    If ListBoxPDFFilesInProject.Items.Count = 1 Then 'when only one file is added
                        ProgressBar1.PerformStep()

                        Dim PDFFileTwo As EO.Pdf.PdfDocument
                        StringInputFile = ListBoxPDFFilesInProject.Items(0)
                        PDFFileTwo = New EO.Pdf.PdfDocument(StringInputFile)
                        ' A single file is still passed through Merge, so both branches leave
                        ' NewPDFFile as a newly merged document rather than the loaded one.
                        NewPDFFile = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFFileTwo})

                    Else 'when more than one file is added

                        Dim PDFFileOne As EO.Pdf.PdfDocument
                        Dim PDFFileThree, PDFFileFour As EO.Pdf.PdfDocument

                        'add the first file to the project
                        StringInputFile = ListBoxPDFFilesInProject.Items(0)
                        PDFFileOne = New EO.Pdf.PdfDocument(StringInputFile)
                        NewPDFFile = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFFileOne})

                        'determine if the second and subsequent files are to be added to the project
                        NewPDFFile.Save(InputFile)
                        ' Each pass reloads the running merge from the temp file and appends list
                        ' item counter - 1, so with 3 files item 0 is saved first, pass 2 adds
                        ' item 1 and saves, and pass 3 adds item 2 and keeps the result only in
                        ' memory.
                        For counter = 2 To ListBoxPDFFilesInProject.Items.Count
                            ProgressBar1.PerformStep()
                            StringInputFile = InputFile
                            StringInputFile2 = ListBoxPDFFilesInProject.Items(counter - 1)

                            ' Instantiate the input PDF files
                            PDFFileThree = New EO.Pdf.PdfDocument(StringInputFile)
                            PDFFileFour = New EO.Pdf.PdfDocument(StringInputFile2)
                            NewPDFFile = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFFileThree, PDFFileFour})
                            ' Save the output to prepare for merge with next file (if present)
                            If counter < ListBoxPDFFilesInProject.Items.Count Then
                                ' The last pass skips this save because its result is used
                                ' directly for numbering, and the temp file is deleted right after
                                ' the loop.
                                NewPDFFile.Save(InputFile)
                            End If
                        Next
                        ' Only the multi-file branch writes the temp file, so the single-file
                        ' branch has nothing to delete.
                        My.Computer.FileSystem.DeleteFile(InputFile)
                    End If

                    ' determine number of pages in PDF file being processed
                    TotalPagesInPDFFile = NewPDFFile.Pages.Count

                    'update the progress bar after completion of all of the file copy operations
                    ProgressBar1.Value = ProgressBar1.Maximum

                    'determine if a custom bates label is present and if numbering will be sequential on all pages or text and numbers will only be applied to the last page of an input file before the next text and numbers are applied within a project
                    CheckForTextAndNumberAtSameLocation()

                    'update the progress bar for page numbering operations and reset the max value to equal the number of pages + 1
                    ProgressBar1.Minimum = 0
                    ProgressBar1.Value = 0
                    ' One step for setup plus one per page, so the bar is full when the last page
                    ' is labelled.
                    ProgressBar1.Maximum = TotalPagesInPDFFile + 1
                    ProgressBar1.PerformStep()

                    ' CheckForTextAndNumberAtSameLocation, called just above, sets this flag. True
                    ' draws one combined string per page; False draws text and number as two
                    ' fragments.
                    If TextAndNumberAtSameLocation = True Then
                        ' add bates label to each page in the new PDF file.
                        For PdfPageNumber = 0 To TotalPagesInPDFFile - 1
                            ProgressBar1.PerformStep()
                            ' The label is rebuilt on every page, after the previous page's
                            ' increment of BeginningPageNumber.
                            SetOutputString()
                            TextSizePDF = TextRenderer.MeasureText(OutputString, Drawfont)
                            ' The Double result of the division is rounded into an Integer under
                            ' Option Strict Off; e.g. a measured width of 115 gives 82.8, stored
                            ' as 83.
                            TextWidthPDF = TextSizePDF.Width * 72 / 100 'convert width of text to points 
                            TextHeightPDF = TextSizePDF.Height * 72 / 100 'convert height of text to points 

                            SetLocationXYForPDF() 'set coordinates for text and number placement

                            ' Get the next page from the PDF file
                            Dim thePage As EO.Pdf.PdfPage = NewPDFFile.Pages(PdfPageNumber)
                            ' Create a text layer to draw a text paragraph
                            Dim textLayer As EO.Pdf.Contents.PdfTextLayer = New EO.Pdf.Contents.PdfTextLayer()
                            textLayer.Font = New EO.Pdf.Drawing.PdfFont(Drawfont)
                            textLayer.NonStrokingColor = Drawbrushcolor
                            ' Create a content fragment from a string and position it
                            Dim textContent As New EO.Pdf.Contents.PdfTextContent(OutputString)
                            textContent.PositionMode = EO.Pdf.Contents.PdfTextPositionMode.Default
                            ' In the combined mode the whole label is one fragment, so only
                            ' HorizontalOffset1 and VerticalOffset are used.
                            textContent.Offset = New EO.Pdf.Drawing.PdfPoint(HorizontalOffset1, VerticalOffset)
                            ' Add content fragment to the text layer Contents
                            textLayer.Contents.Add(textContent)
                            ' Add the text layer Contents to the page Contents
                            thePage.Contents.Add(textLayer)

                            'Increment page numbers for next iteration
                            BeginningPageNumber = BeginningPageNumber + 1

                            'update the beginning and ending page numbers in the main UI
                            MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumber.ToString()
                            ' Both boxes get the same value, the next number to be applied.
                            MaskedTextBoxEndingPageNumber.Text = BeginningPageNumber.ToString()

                        Next PdfPageNumber
                    Else
                        For PdfPageNumber = 0 To TotalPagesInPDFFile - 1 'add bates label to each page in the new PDF file.
                            ProgressBar1.PerformStep()
                            SetOutputStringTextOnly()
                            TextSizePDF = TextRenderer.MeasureText(OutputStringTextOnly, Drawfont)
                            TextWidthPDF = TextSizePDF.Width * 72 / 100 'convert width of text to points 
                            TextHeightPDF = TextSizePDF.Height * 72 / 100 'convert height of text to points 

                            SetLocationXYForPDF()

                            Dim thePage As EO.Pdf.PdfPage = NewPDFFile.Pages(PdfPageNumber)

                            ' Apply the custom EO.Pdf.PdfFont object to a text paragraph
                            Dim textLayer As EO.Pdf.Contents.PdfTextLayer = New EO.Pdf.Contents.PdfTextLayer()
                            textLayer.Font = New EO.Pdf.Drawing.PdfFont(Drawfont)
                            textLayer.NonStrokingColor = Drawbrushcolor

                            ' Create a content fragment for the text only
                            Dim textContent1 As New EO.Pdf.Contents.PdfTextContent(OutputStringTextOnly)
                            textContent1.PositionMode = EO.Pdf.Contents.PdfTextPositionMode.Default
                            textContent1.Offset = New EO.Pdf.Drawing.PdfPoint(HorizontalOffset1, VerticalOffset)

                            ' Measuring the number overwrites the shared size fields, which is
                            ' harmless because textContent1 already holds its offset.
                            SetOutputStringNumberOnly()
                            TextSizePDF = TextRenderer.MeasureText(OutputStringNumberOnly, Drawfont)
                            TextWidthPDF = TextSizePDF.Width * 72 / 100 'convert width of text to points 
                            TextHeightPDF = TextSizePDF.Height * 72 / 100 'convert height of text to points 

                            SetLocationXYNumberOnlyForPDF()

                            ' The number's horizontal position becomes a distance from the text's
                            ' position, and its vertical offset is 0, so it is placed relative to
                            ' the text fragment in the same layer; e.g. 520 and 400 give 120.
                            HorizontalOffset2 = HorizontalOffset2 - HorizontalOffset1

                            Dim textContent2 As New EO.Pdf.Contents.PdfTextContent(OutputStringNumberOnly)
                            textContent2.PositionMode = EO.Pdf.Contents.PdfTextPositionMode.Default
                            ' The number fragment is added after textContent1 in the same layer,
                            ' which the relative offset above depends on.
                            textContent2.Offset = New EO.Pdf.Drawing.PdfPoint(HorizontalOffset2, 0)

                            ' Add content fragments to the text layer Contents
                            textLayer.Contents.Add(textContent1)
                            textLayer.Contents.Add(textContent2)
                            ' Add the text layer Contents to the page Contents
                            thePage.Contents.Add(textLayer)

                            ' Incremented once per page, so e.g. starting at 1 with 10 pages
                            ' leaves 11 in both boxes.
                            BeginningPageNumber = BeginningPageNumber + 1

                            MaskedTextBoxBeginningPageNumber.Text = BeginningPageNumber.ToString()
                            MaskedTextBoxEndingPageNumber.Text = BeginningPageNumber.ToString()

                        Next PdfPageNumber
                    End If

                    ' Save the output file 
                    ProgressBar1.Value = ProgressBar1.Maximum
                    OutputFile = SaveFileDialog1.FileName
                    ' An exception from Save ends the handler before the list is cleared, so the
                    ' project stays loaded, though the boxes already show the advanced page
                    ' number.
                    NewPDFFile.Save(OutputFile)

                    ' reset label and listbox for the PDF file(s) being used
                    ListBoxPDFFilesInProject.Items.Clear()
                    LabelPDFFileNumbering.Text = "PDF File Numbering - No Files In Project"

                    MessageBox.Show(TotalPagesInPDFFile & " Pages Numbered And Stored As Merged PDF File In " & vbCrLf & OutputFile)

                    ' Reset Progress Bar
                    ProgressBar1.Value = ProgressBar1.Minimum
                    ProgressBar1.Visible = False

                End If
            Else
                MessageBox.Show("No PDF Files Have Been Added To The Project")
            End If
        End If
    End Sub

    ' This procedure merges one or more PDF files into a single PDF file
    Private Sub MergePDFFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MergePDFFilesToolStripMenuItem.Click
        Dim InputFile As String = "C:\ezbtemp\ezbtempfile.pdf"
        Dim OutputFile, StringInputFile, StringInputFile2 As String

        If ListBoxPDFFilesInProject.Items.Count > 0 Then 'check to insure that a file has been loaded into the project
            'set values for the bottom and left boundaries of the work area on the page 
            BottomPageBoundary = 0
            LeftPageBoundary = 0

            SaveFileDialog1.Title = "Save New PDF File"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.Filter = "pdf files (*.pdf)|*.pdf|All files (*.*)|*.*"

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then 'insure that file is saved prior to proceeding - prevents aborted processing
                ' setup parameters for the progress bar
                ProgressBar1.Minimum = 0
                ' One setup step plus one per file, matching the numbered save's merge stage.
                ProgressBar1.Maximum = ListBoxPDFFilesInProject.Items.Count + 1
                ProgressBar1.Value = 0
                ProgressBar1.Visible = True
                ProgressBar1.PerformStep()

                ' Create a new PDF document object
                Dim NewPDFFile As EO.Pdf.PdfDocument

                ' Load PDF files in the listbox into a single file
                If ListBoxPDFFilesInProject.Items.Count = 1 Then 'when only one file is added
                    ProgressBar1.PerformStep()

                    Dim PDFFileTwo As EO.Pdf.PdfDocument
                    StringInputFile = ListBoxPDFFilesInProject.Items(0)
                    PDFFileTwo = New EO.Pdf.PdfDocument(StringInputFile)
                    NewPDFFile = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFFileTwo})
                Else 'when more than one file is added
                    Dim PDFFileOne As EO.Pdf.PdfDocument
                    Dim PDFFileThree, PDFFileFour As EO.Pdf.PdfDocument

                    'add the first file to the project
                    StringInputFile = ListBoxPDFFilesInProject.Items(0)
                    PDFFileOne = New EO.Pdf.PdfDocument(StringInputFile)
                    NewPDFFile = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFFileOne})

                    'determine if the second and subsequent files are to be added to the project
                    NewPDFFile.Save(InputFile)
                    ' Same accumulate-through-temp-file loop as the numbered save. Item counter -
                    ' 1 is appended on each pass, and the final result stays in memory.
                    For counter = 2 To ListBoxPDFFilesInProject.Items.Count
                        ProgressBar1.PerformStep()
                        StringInputFile = InputFile
                        StringInputFile2 = ListBoxPDFFilesInProject.Items(counter - 1)

                        ' Instantiate the input PDF files
                        PDFFileThree = New EO.Pdf.PdfDocument(StringInputFile)
                        PDFFileFour = New EO.Pdf.PdfDocument(StringInputFile2)
                        NewPDFFile = EO.Pdf.PdfDocument.Merge(New EO.Pdf.PdfDocument() {PDFFileThree, PDFFileFour})
                        ' Save the output to prepare for merge with next file (if present)
                        If counter < ListBoxPDFFilesInProject.Items.Count Then
                            NewPDFFile.Save(InputFile)
                        End If
                    Next
                    ' Removed only after the loop, since every pass but the last reloads it.
                    My.Computer.FileSystem.DeleteFile(InputFile)
                End If

                ' determine number of pages in PDF file being processed
                TotalPagesInPDFFile = NewPDFFile.Pages.Count

                'update the progress bar after completion of all of the file copy operations
                ProgressBar1.Value = ProgressBar1.Maximum

                ' Save the output file 
                OutputFile = SaveFileDialog1.FileName
                NewPDFFile.Save(OutputFile)

                ' Unlike the numbered save, this path leaves the project list and page-number
                ' boxes untouched.
                MessageBox.Show(TotalPagesInPDFFile & " Pages Stored As A Clean Copy Of Merged PDF Files In " & vbCrLf & OutputFile)

                ' Reset Progress Bar
                ProgressBar1.Value = ProgressBar1.Minimum
                ProgressBar1.Visible = False

            End If
        Else
            MessageBox.Show("No PDF Files Have Been Added To The Project")
        End If
    End Sub
End Class

''' <summary>A word that a PDF page shows, with its box in points from the page's top-left corner.</summary>
Friend Class Word
    Public Text As String, Page As Integer, Left As Double, Top As Double, Right As Double, Bottom As Double, PageHeight As Double
End Class

''' <summary>
''' Reads what the PDF printer (cups-pdf) and the program's PDF saves wrote, through pdftotext.
''' </summary>
Friend Module Printed
    ReadOnly Folder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
    ''' <summary>Hundredths of an inch, as the program counts on paper, in the printed PDF's points.</summary>
    Friend Const Hundredth As Double = 0.72

    ''' <summary>Clicks a print button, answers its dialogs, and gives the words of the pages printed.</summary>
    Function PrintWith(ByVal Button As Button, ByVal ParamArray Steps As Action(Of Form)()) As List(Of Word)
        Clear()
        Click(Button, Steps)
        Return Pages()
    End Function

    ''' <summary>Picks a printer in the print dialog and presses OK.</summary>
    Function PrintOn(ByVal Printer As String) As Action(Of Form)
        Return Sub(d)
                   Find(Of GroupBox)(d, "Printer").Controls.OfType(Of ComboBox)().First().SelectedItem = Printer
                   Press(d, "OK")
               End Sub
    End Function

    ''' <summary>The number of the newest job that the printer has completed, or 0.</summary>
    Function LastJobOn(ByVal Printer As String) As Integer
        Return Regex.Matches(Run("lpstat", "-W completed -o " & Printer), "^" & Printer & "-(\d+)", RegexOptions.Multiline).Cast(Of Match)().Select(Function(m) CInt(m.Groups(1).Value)).DefaultIfEmpty(0).Max()
    End Function

    Sub Clear()
        If Directory.Exists(Folder) Then
            For Each File In Directory.GetFiles(Folder)
                IO.File.Delete(File)
            Next
        End If
    End Sub

    ''' <summary>Waits for the printer's jobs to end and gives the words of every page printed.</summary>
    Function Pages() As List(Of Word)
        Dim Until As Date = Now.AddSeconds(60)
        Do
            Threading.Thread.Sleep(500)
            Dim Queue = Run("lpstat", "-o")
            If Queue.Trim() = "" AndAlso Directory.Exists(Folder) AndAlso Directory.GetFiles(Folder).Length > 0 Then Exit Do
        Loop Until Now > Until
        Dim Words As New List(Of Word)
        For Each File In Directory.GetFiles(Folder).OrderBy(Function(f) IO.File.GetLastWriteTime(f))
            Words.AddRange(WordsOf(File))
        Next
        Return Words
    End Function

    Function WordsOf(ByVal PdfFile As String) As List(Of Word)
        Dim Html = Run("pdftotext", "-bbox """ & PdfFile & """ -")
        Dim Words As New List(Of Word)
        Dim Page As Integer = 0, Height As Double = 0
        For Each Match As Match In Regex.Matches(Html, "<page width=""[\d.]+"" height=""([\d.]+)""|<word xMin=""([\d.]+)"" yMin=""([\d.]+)"" xMax=""([\d.]+)"" yMax=""([\d.]+)"">([^<]*)</word>")
            If Match.Groups(1).Success Then
                Page += 1
                Height = Double.Parse(Match.Groups(1).Value)
            Else
                Words.Add(New Word With {.Page = Page, .PageHeight = Height, .Text = Match.Groups(6).Value,
                          .Left = Double.Parse(Match.Groups(2).Value), .Top = Double.Parse(Match.Groups(3).Value),
                          .Right = Double.Parse(Match.Groups(4).Value), .Bottom = Double.Parse(Match.Groups(5).Value)})
            End If
        Next
        Return Words
    End Function

    Function Run(ByVal Program As String, ByVal Arguments As String) As String
        Dim Info As New ProcessStartInfo(Program, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using Process As Process = Process.Start(Info)
            Dim Output = Process.StandardOutput.ReadToEnd()
            Process.StandardError.ReadToEnd()
            Process.WaitForExit()
            Return Output
        End Using
    End Function
End Module

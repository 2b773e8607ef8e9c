''' <summary>The start, the help pages and the exit.</summary>
Public Class StartTests
    Inherits WindowTest
    <Fact>
    Sub MyApplicationOpensFormMainWhichFillsItselfOnActivation()
        ' Clearing the default instance makes the startup step below build a new FormMain.
        ezBates_5._2_Demo.My.MyProject.Forms.FormMain = Nothing
        Dim App As Object = ezBates_5._2_Demo.My.MyProject.Application
        ' Reflection calls the application framework's protected OnCreateMainForm, the same step
        ' it runs at startup, and then reads the protected MainForm it set.
        App.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(App, Nothing)
        Dim Main As FormMain = CType(App.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(App), FormMain)

        ' The startup form is the My.Forms default instance that the rest of the program uses.
        Assert.Same(ezBates_5._2_Demo.My.MyProject.Forms.FormMain, Main)
        Assert.Equal("1", Main.MaskedTextBoxBeginningPageNumber.Text)
        Assert.Equal("", Main.MaskedTextBoxEndingPageNumber.Text)
        Assert.Equal("Demo_", Main.TextBoxTextToPrecedePageNumber.Text)
        Assert.True(Main.TextBoxTextToPrecedePageNumber.ReadOnly)
        Assert.Equal("00.10", Main.MaskedTextBoxInchesFromBottom.Text)
        Assert.Equal({True, True, True}, {Main.RadioButtonPaperSize1.Checked, Main.RadioButtonRightMarginText.Checked, Main.RadioButtonRightMarginNumbers.Checked})
        Assert.Equal("Copyright", Main.LabelCopyright.Text)

        ' Deleting the folder first lets the test see that activation creates it.
        If Directory.Exists("C:/ezbtemp") Then Directory.Delete("C:/ezbtemp", True)
        Main.Show()
        Main.Activate()
        Dim Until As Date = Now.AddSeconds(10)
        ' Pumps messages until activation rewrites the label, or for up to 10 seconds.
        Do While Main.LabelCopyright.Text = "Copyright" And Now < Until
            Application.DoEvents()
        Loop
        Assert.Equal("Copyright " & Chr(169) & " 2011, 2012 Pat Example", Main.LabelCopyright.Text)
        ' Activation also sets the PDF library's runtime license key.
        Assert.Equal("YOUR_EO_PDF_LICENSE_KEY", EO.Pdf.Runtime.LicenseKey)
        ' With MONO_IOMAP the program's C:\ezbtemp lies below the current folder.
        Assert.True(Directory.Exists("C:/ezbtemp"))
    End Sub

    <Fact>
    Sub HelpEntriesOpenPagesThatAreThere()
        Dim Log As String = Path.GetTempFileName()
        Dim Viewer As String = Log & ".sh"
        File.WriteAllText(Viewer, "#!/bin/sh" & vbLf & "echo ""$1"" >> " & Log & vbLf)
        Printed.Run("chmod", "+x " & Viewer)
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Viewer)
        Dim Main As FormMain = NewMainForm()

        ' The fourth entry raises the form's title-bar help button through OnHelpButtonClicked.
        Dim Entries As Action() = {AddressOf Main.EzBatesHelpToolStripMenuItem.PerformClick, AddressOf Main.AboutEzBAtesToolStripMenuItem.PerformClick,
                                   AddressOf Main.UsersGuideToolStripMenuItem.PerformClick, Sub() Raise(Main, "OnHelpButtonClicked", New ComponentModel.CancelEventArgs())}
        For Count As Integer = 1 To Entries.Length
            Entries(Count - 1)()
            Dim Until As Date = Now.AddSeconds(10)
            ' The viewer runs apart from the test, so this waits up to 10 seconds for each entry's
            ' line before going on.
            Do While File.ReadAllLines(Log).Length < Count And Now < Until
                Threading.Thread.Sleep(100)
            Loop
        Next
        Dim Pages = File.ReadAllLines(Log)
        Assert.Equal({"ezBatesHelp.htm", "About.htm", "UserGuide.htm", "ezBatesHelp.htm"}, Pages.Select(Function(p) Path.GetFileName(p)))
        ' Every page logged must exist on disk.
        Assert.All(Pages, Sub(p) Assert.True(File.Exists(p), p))
    End Sub

    <Fact>
    Sub ExitClosesTheWindow()
        Dim Main As FormMain = NewMainForm()
        Main.ButtonExit.PerformClick()
        ' DoEvents lets the close finish before visibility is checked, for both the button and the
        ' menu entry.
        Application.DoEvents()
        Assert.False(Main.Visible)

        Main = NewMainForm()
        Main.ExitToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.False(Main.Visible)
    End Sub
End Class

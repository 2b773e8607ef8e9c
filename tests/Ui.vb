''' <summary>
''' Works the program as a user does: clicks a control and answers, in order, the modal dialogs
''' that the click opens.
''' </summary>
Friend Module Ui
    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private LastAnswered As Form
    ''' <summary>The texts of the message boxes answered since the last click.</summary>
    Friend ReadOnly Messages As New List(Of String)
    ''' <summary>The titles of dialogs that no answer was queued for; they are closed.</summary>
    Private ReadOnly Unexpected As New List(Of String)

    ''' <summary>The program's main window, new for each test, as My.Forms hands it out.</summary>
    Function NewMainForm() As FormMain
        ezBates_5._2_Demo.My.MyProject.Forms.FormMain = Nothing
        Dim Main As FormMain = ezBates_5._2_Demo.My.MyProject.Forms.FormMain
        Main.Show()
        Application.DoEvents()
        Return Main
    End Function

    Sub Click(ByVal Target As Object, ByVal ParamArray Steps As Action(Of Form)())
        Messages.Clear()
        Unexpected.Clear()
        Answers.Clear()
        For Each [Step] In Steps
            Answers.Enqueue([Step])
        Next
        LastAnswered = Nothing
        Using Clock As New Timer With {.Interval = 100}
            AddHandler Clock.Tick, AddressOf AnswerTopDialog
            Clock.Start()
            If TypeOf Target Is Button Then
                CType(Target, Button).PerformClick()
            ElseIf TypeOf Target Is ToolStripItem Then
                CType(Target, ToolStripItem).PerformClick()
            ElseIf TypeOf Target Is ListBox Then
                Raise(Target, "OnDoubleClick")
            Else
                Raise(Target, "OnClick")
            End If
            Clock.Stop()
        End Using
        Assert.Empty(Unexpected)
        Assert.True(Answers.Count = 0, Answers.Count & " dialog(s) expected but not shown")
    End Sub

    Private Sub AnswerTopDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim Top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
        If Top Is Nothing OrElse Top Is LastAnswered Then Return
        LastAnswered = Top
        If Answers.Count = 0 Then
            Unexpected.Add(Top.Text)
            Top.Close()
        Else
            ' Answered after this tick returns, so that a dialog which the answer opens gets ticks too.
            Dim Answer As Action(Of Form) = Answers.Dequeue()
            Top.BeginInvoke(Sub() Answer(Top))
        End If
    End Sub

    ''' <summary>Raises a control's event as the mouse does, through its On... method.</summary>
    Sub Raise(ByVal Target As Control, ByVal Method As String, Optional ByVal Args As EventArgs = Nothing)
        Target.GetType().GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {If(Args, EventArgs.Empty)})
    End Sub

    Function Find(Of T As Control)(ByVal Parent As Control, ByVal Text As String) As T
        For Each Child As Control In Parent.Controls
            If TypeOf Child Is T AndAlso Child.Text = Text Then Return CType(Child, T)
            Dim Inner As T = Find(Of T)(Child, Text)
            If Inner IsNot Nothing Then Return Inner
        Next
        Return Nothing
    End Function

    Sub Press(ByVal Dialog As Form, ByVal Text As String)
        Find(Of Button)(Dialog, Text).PerformClick()
    End Sub

    ' Dialog answers.
    Friend ReadOnly PrintOk As Action(Of Form) = Sub(d) Press(d, "OK")
    Friend ReadOnly PrintCancel As Action(Of Form) = Sub(d) Press(d, "Cancel")
    Friend ReadOnly MessageOk As Action(Of Form) =
        Sub(d)
            Messages.Add(CStr(d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d)))
            Press(d, "OK")
        End Sub

    ''' <summary>Types file names into an open or save dialog and presses its button.</summary>
    Function ChooseFiles(ByVal Button As String, ByVal ParamArray Paths As String()) As Action(Of Form)
        Return Sub(d)
                   Dim Label As Label = Find(Of Label)(d, "File name:")
                   Dim Name As ComboBox = d.Controls.OfType(Of ComboBox)().OrderBy(Function(c) Math.Abs(c.Top - Label.Top)).First()
                   Name.Text = If(Paths.Length = 1, Paths(0), String.Join(" ", Paths.Select(Function(p) """" & p & """")))
                   Press(d, Button)
               End Sub
    End Function
End Module

''' <summary>
''' Disposes, after each test, the windows that My.Forms handed out on the test's thread, so that
''' no dialog is left for the finalizer once its owner and the display are gone.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        With ezBates_5._2_Demo.My.MyProject.Forms
            .Form2 = Nothing
            .Form3 = Nothing
            .Form5 = Nothing
            .FormMain = Nothing
        End With
    End Sub
End Class

' Lets the user choose a starting label position from 1 to 80, either by typing it into
' MaskedTextBox1 or by clicking one of eighty text boxes that each write their own number there.
' Nothing is checked until Print is clicked. Print parses the text and rejects input that won't
' convert or falls outside 1 to 80, showing an error box and leaving the dialog open. Valid input
' is copied into a field on FormMain, and the dialog closes with OK. Cancel closes with Cancel and
' changes nothing. The two fields are the only state, and ButtonPrint_Click rewrites both before
' reading them.
Option Explicit On
Public Class Form2

    ''' <summary>
    ''' Holds the parsed position only for the range check in ButtonPrint_Click, which is the only
    ''' place that reads it; that method overwrites the initial 1 before any read.
    ''' </summary>
    Dim BeginningLabelNumber As Integer = 1
    ''' <summary>
    ''' Tells the range check whether parsing succeeded, so a conversion error and an out-of-range
    ''' value each produce exactly one message.
    ''' </summary>
    Dim ContinueFlag As Boolean = True

    ''' <summary>
    ''' DialogResult is set before closing so a caller that showed this form with ShowDialog sees
    ''' Cancel, and FormMain's field keeps its previous text.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click


        ' Reset at the start of every click so a failed parse on an earlier click doesn't block a
        ' valid entry on a later one.
        Me.ContinueFlag = True
        Try
            ' CInt throws for text that isn't a number, such as an empty box. The catch turns that
            ' into a message and a cleared flag instead of letting the exception leave the event
            ' handler.
            Me.BeginningLabelNumber = CInt(Me.MaskedTextBox1.Text)
        Catch ex As Exception
            ' After this message the flag is False, so the range check below is skipped and the
            ' dialog stays open for another try.
            MessageBox.Show("ERROR - Invalid Label Number", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Me.ContinueFlag = False
        End Try

        ' Reached with a meaningful BeginningLabelNumber only when the Try block finished without
        ' an exception.
        If Me.ContinueFlag Then

            ' The bounds match the eighty click handlers below. For example, "81" parses to 81,
            ' fails the upper bound, shows the message and returns with the form still open, and
            ' "0" fails the lower bound the same way. Or evaluates both comparisons, which does no
            ' harm here because neither has side effects.
            If Me.BeginningLabelNumber < 1 Or Me.BeginningLabelNumber > 80 Then
                ' Exit Sub leaves DialogResult unset and the form open, so the user can correct
                ' the number or pick a box.
                MessageBox.Show("ERROR - Label Number Must Be Within Range Of 1 To 80", "ezBates", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                Exit Sub
            Else
                ' Set before Close so a ShowDialog caller receives OK and knows FormMain's field
                ' was just updated.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                ' Copies the raw text, not the parsed integer, into FormMain through its default
                ' instance. If the box held "07", it would pass the check as 7 but reach FormMain
                ' as "07", so anything downstream must parse it again.
                My.Forms.FormMain.MaskedTextBoxInchesFromBottom.Text = Me.MaskedTextBox1.Text
                Me.Close()
                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Each TextBoxN click handler writes N as text into MaskedTextBox1, acting as a shortcut for
    ''' typing that position. It doesn't validate or close anything, and the value is used only when
    ''' Print is clicked.
    ''' </summary>
    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click

        Me.MaskedTextBox1.Text = "1"

    End Sub

    ''' <summary>
    ''' Each click replaces whatever was typed or picked before, so the last click wins. Clicking 1
    ''' and then 2 leaves "2".
    ''' </summary>
    Private Sub TextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.Click

        Me.MaskedTextBox1.Text = "2"

    End Sub

    Private Sub TextBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.Click

        Me.MaskedTextBox1.Text = "3"

    End Sub

    Private Sub TextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Click

        Me.MaskedTextBox1.Text = "4"

    End Sub

    Private Sub TextBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.Click

        Me.MaskedTextBox1.Text = "5"

    End Sub

    Private Sub TextBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.Click

        Me.MaskedTextBox1.Text = "6"

    End Sub

    Private Sub TextBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.Click

        Me.MaskedTextBox1.Text = "7"

    End Sub

    Private Sub TextBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.Click

        Me.MaskedTextBox1.Text = "8"

    End Sub

    Private Sub TextBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.Click

        Me.MaskedTextBox1.Text = "9"

    End Sub

    Private Sub TextBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.Click

        ' From here the text has two characters. ButtonPrint_Click's CInt turns "10" into 10,
        ' which is inside the accepted range.
        Me.MaskedTextBox1.Text = "10"

    End Sub

    Private Sub TextBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.Click

        Me.MaskedTextBox1.Text = "11"

    End Sub

    Private Sub TextBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.Click

        Me.MaskedTextBox1.Text = "12"

    End Sub

    Private Sub TextBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.Click

        Me.MaskedTextBox1.Text = "13"

    End Sub

    Private Sub TextBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.Click

        Me.MaskedTextBox1.Text = "14"

    End Sub

    Private Sub TextBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.Click

        Me.MaskedTextBox1.Text = "15"

    End Sub

    Private Sub TextBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.Click

        Me.MaskedTextBox1.Text = "16"

    End Sub

    Private Sub TextBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.Click

        Me.MaskedTextBox1.Text = "17"

    End Sub

    Private Sub TextBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.Click

        Me.MaskedTextBox1.Text = "18"

    End Sub

    Private Sub TextBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.Click

        Me.MaskedTextBox1.Text = "19"

    End Sub

    Private Sub TextBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.Click

        Me.MaskedTextBox1.Text = "20"

    End Sub

    Private Sub TextBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.Click

        Me.MaskedTextBox1.Text = "21"

    End Sub

    Private Sub TextBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.Click

        Me.MaskedTextBox1.Text = "22"

    End Sub

    Private Sub TextBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.Click

        Me.MaskedTextBox1.Text = "23"

    End Sub

    Private Sub TextBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.Click

        Me.MaskedTextBox1.Text = "24"

    End Sub

    Private Sub TextBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.Click

        Me.MaskedTextBox1.Text = "25"

    End Sub

    Private Sub TextBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.Click

        Me.MaskedTextBox1.Text = "26"

    End Sub

    Private Sub TextBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.Click

        Me.MaskedTextBox1.Text = "27"

    End Sub

    Private Sub TextBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.Click

        Me.MaskedTextBox1.Text = "28"

    End Sub

    Private Sub TextBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.Click

        Me.MaskedTextBox1.Text = "29"

    End Sub

    Private Sub TextBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.Click

        Me.MaskedTextBox1.Text = "30"

    End Sub

    Private Sub TextBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.Click

        Me.MaskedTextBox1.Text = "31"

    End Sub

    Private Sub TextBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.Click

        Me.MaskedTextBox1.Text = "32"

    End Sub

    Private Sub TextBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.Click

        Me.MaskedTextBox1.Text = "33"

    End Sub

    Private Sub TextBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.Click

        Me.MaskedTextBox1.Text = "34"

    End Sub

    Private Sub TextBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.Click

        Me.MaskedTextBox1.Text = "35"

    End Sub

    Private Sub TextBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.Click

        Me.MaskedTextBox1.Text = "36"

    End Sub

    Private Sub TextBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.Click

        Me.MaskedTextBox1.Text = "37"

    End Sub

    Private Sub TextBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.Click

        Me.MaskedTextBox1.Text = "38"

    End Sub

    Private Sub TextBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.Click

        Me.MaskedTextBox1.Text = "39"

    End Sub

    Private Sub TextBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.Click

        Me.MaskedTextBox1.Text = "40"

    End Sub

    ''' <summary>
    ''' The handlers continue one per box with a hard-coded literal. Changing the number of boxes
    ''' means changing these literals and the 80 in ButtonPrint_Click's range check together, or a
    ''' clicked value could be rejected.
    ''' </summary>
    Private Sub TextBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.Click

        Me.MaskedTextBox1.Text = "41"

    End Sub

    Private Sub TextBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.Click

        Me.MaskedTextBox1.Text = "42"

    End Sub

    Private Sub TextBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.Click

        Me.MaskedTextBox1.Text = "43"

    End Sub

    Private Sub TextBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.Click

        Me.MaskedTextBox1.Text = "44"

    End Sub

    Private Sub TextBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.Click

        Me.MaskedTextBox1.Text = "45"

    End Sub

    Private Sub TextBox46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.Click

        Me.MaskedTextBox1.Text = "46"

    End Sub

    Private Sub TextBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.Click

        Me.MaskedTextBox1.Text = "47"

    End Sub

    Private Sub TextBox48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.Click

        Me.MaskedTextBox1.Text = "48"

    End Sub

    Private Sub TextBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.Click

        Me.MaskedTextBox1.Text = "49"

    End Sub

    Private Sub TextBox50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.Click

        Me.MaskedTextBox1.Text = "50"

    End Sub

    Private Sub TextBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.Click

        Me.MaskedTextBox1.Text = "51"

    End Sub

    Private Sub TextBox52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.Click

        Me.MaskedTextBox1.Text = "52"

    End Sub

    Private Sub TextBox53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.Click

        Me.MaskedTextBox1.Text = "53"

    End Sub

    Private Sub TextBox54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.Click

        Me.MaskedTextBox1.Text = "54"

    End Sub

    Private Sub TextBox55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.Click

        Me.MaskedTextBox1.Text = "55"

    End Sub

    Private Sub TextBox56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.Click

        Me.MaskedTextBox1.Text = "56"

    End Sub

    Private Sub TextBox57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.Click

        Me.MaskedTextBox1.Text = "57"

    End Sub

    Private Sub TextBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.Click

        Me.MaskedTextBox1.Text = "58"

    End Sub

    Private Sub TextBox59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.Click

        Me.MaskedTextBox1.Text = "59"

    End Sub

    Private Sub TextBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox60.Click

        Me.MaskedTextBox1.Text = "60"

    End Sub

    ''' <summary>
    ''' Each literal equals the digits in its control's name, but the code never reads the name.
    ''' Only the Handles clause links a box to its value, so renaming a control without updating
    ''' that clause detaches the handler.
    ''' </summary>
    Private Sub TextBox61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.Click

        Me.MaskedTextBox1.Text = "61"

    End Sub

    Private Sub TextBox62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.Click

        Me.MaskedTextBox1.Text = "62"

    End Sub

    Private Sub TextBox63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.Click

        Me.MaskedTextBox1.Text = "63"

    End Sub

    Private Sub TextBox64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.Click

        Me.MaskedTextBox1.Text = "64"

    End Sub

    Private Sub TextBox65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox65.Click

        Me.MaskedTextBox1.Text = "65"

    End Sub

    Private Sub TextBox66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox66.Click

        Me.MaskedTextBox1.Text = "66"

    End Sub

    Private Sub TextBox67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.Click

        Me.MaskedTextBox1.Text = "67"

    End Sub

    Private Sub TextBox68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox68.Click

        Me.MaskedTextBox1.Text = "68"

    End Sub

    Private Sub TextBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69.Click

        Me.MaskedTextBox1.Text = "69"

    End Sub

    Private Sub TextBox70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70.Click

        Me.MaskedTextBox1.Text = "70"

    End Sub

    Private Sub TextBox71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.Click

        Me.MaskedTextBox1.Text = "71"

    End Sub

    Private Sub TextBox72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.Click

        Me.MaskedTextBox1.Text = "72"

    End Sub

    Private Sub TextBox73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73.Click

        Me.MaskedTextBox1.Text = "73"

    End Sub

    Private Sub TextBox74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74.Click

        Me.MaskedTextBox1.Text = "74"

    End Sub

    Private Sub TextBox75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.Click

        Me.MaskedTextBox1.Text = "75"

    End Sub

    Private Sub TextBox76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.Click

        Me.MaskedTextBox1.Text = "76"

    End Sub

    Private Sub TextBox77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77.Click

        Me.MaskedTextBox1.Text = "77"

    End Sub

    Private Sub TextBox78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox78.Click

        Me.MaskedTextBox1.Text = "78"

    End Sub

    Private Sub TextBox79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox79.Click

        Me.MaskedTextBox1.Text = "79"

    End Sub

    Private Sub TextBox80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox80.Click

        ' The largest value any handler writes, and equal to the upper bound checked in
        ' ButtonPrint_Click. Every value picked by clicking therefore passes both the CInt
        ' conversion and the range test.
        Me.MaskedTextBox1.Text = "80"

    End Sub

End Class

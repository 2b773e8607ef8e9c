' Declares part of a Windows Forms form class. It covers disposal of the form's component
' container, a set of label and progress-bar controls exposed through WithEvents, and form-level
' fields that hold text, font, position, page-range and label-grid settings for the rest of the
' class. The constructor calls InitializeComponent. Because these fields live on the form
' instance, each value persists between calls, starting from the initial values given here.
Imports System.Drawing.Printing
Imports EO.Pdf
Imports System.ComponentModel
Imports System.Security.Permissions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call (disposing is True), not
        ' during finalization, and is skipped when no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form's Dispose runs in both cases, after the container has been handled.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelSaveProject As System.Windows.Forms.Label
    Friend WithEvents LabelAddPDFFile As System.Windows.Forms.Label
    Friend WithEvents LabelPrintAll As System.Windows.Forms.Label
    Friend WithEvents LabelPrintNext As System.Windows.Forms.Label
    Friend WithEvents UsersGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelOmitforPDFFiles As System.Windows.Forms.Label

    ''' <summary>
    ''' OutputString starts as "1", while its text-only and number-only counterparts start empty.
    ''' </summary>
    Dim OutputString As String = "1"
    Dim OutputStringTextOnly As String = ""
    Dim OutputStringNumberOnly As String = ""
    Dim TempString As String = "", TempString2 As String = "", TempString3 As String = "", TempString4 As String = "", TempString5 As String = "", TempString6 As String = ""
    Dim PaperLength As Single = 1099
    ''' <summary>
    ''' Assigning Nothing to a Single yields 0, so InchesFromBottom starts at zero.
    ''' </summary>
    Dim InchesFromBottom As Single = Nothing
    Dim InchesFromBottomAsString As String
    Dim TempNumber As Single = 10.5
    Dim TempNumber2 As Single
    ''' <summary>
    ''' One Drawfont instance, 12-point bold Arial, is created per form instance.
    ''' </summary>
    Dim Drawfont As New System.Drawing.Font("Arial", 12, FontStyle.Bold)
    Dim TextSize As System.Drawing.SizeF
    Dim TextSizePDF As Size

    Dim TextWidth As Integer = 10
    Dim TextWidthPDF As Integer = 10
    Dim TextHeight As Integer = 10
    Dim TextHeightPDF As Integer = 10

    Dim OldFontHeight As Single
    Dim NewFontHeight As Single
    Dim Drawbrushcolor As Color = System.Drawing.Color.Black
    Dim Drawpoint As PointF = New PointF
    Dim DrawpointTextOnly As PointF = New PointF
    Dim DrawpointNumberOnly As PointF = New PointF

    Dim BeginningPageNumber As Integer = 1
    Dim BeginningPageNumberAsString As String
    Dim EndingPageNumber As Integer = 1
    Dim EndingPageNumberAsString As String
    Dim BottomHardMargin As Single = 0.2

    Dim LeftHardMargin As Single = 10
    Dim ContinueFlag As Boolean = False     'gets set to true if a number increases
    Dim TextAndNumberAtSameLocation As Boolean = False
    Dim IncreaseNumberFlag As Boolean = True
    Dim BeginningLabelNumber As Integer = 1
    Dim LabelRowNumber As Integer = 1
    Dim LabelColumnNumber As Integer = 1
    Dim LabelNumber As Integer = 1      'counts ALL of the labels on a page
    Dim LabelsPerPage As Integer = 80
    Dim LabelHeightInPixels As Integer = 50
    Dim LabelWidthInPixels As Integer = 175
    Dim LabelsSpaceBetween As Integer = 25
    Dim LabelColumns As Integer = 4
    Dim UpDownValue As Integer = 0
    Dim NumberFieldDigits As Integer = 6
    Dim TotalPagesInPDFFile As Integer = 0
    Dim VerticalOffset As Single
    Dim HorizontalOffset1 As Single
    Dim HorizontalOffset1Original As Single
    Dim HorizontalOffset2 As Single
    Dim LeftPageBoundary As Single
    Dim BottomPageBoundary As Single

    ''' <summary>
    ''' Field initializers run before this constructor body, so every starting value above is
    ''' already set when InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The font that printing swaps out for its own run under Mono, given back when the run ends.
    ''' </summary>
    Dim DrawfontOnScreen As System.Drawing.Font

    ''' <summary>
    ''' The PrintPage handlers count in the printer's hundredths of an inch. Under Mono a printer's
    ''' Graphics counts in points and ignores PageUnit, so there each page is scaled to hundredths,
    ''' and the font is enlarged by the same factor for the run so that it still prints at its size.
    ''' </summary>
    Private Sub PrintDocument_BeginPrint(ByVal sender As System.Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint, PrintDocument2.BeginPrint, PrintDocument3.BeginPrint, PrintDocument4.BeginPrint, PrintDocument5.BeginPrint, PrintDocument6.BeginPrint, PrintDocument7.BeginPrint, PrintDocument8.BeginPrint
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            CType(sender, PrintDocument).PrintController = New HundredthsPrintController()
            DrawfontOnScreen = Drawfont
            Drawfont = New System.Drawing.Font(Drawfont.FontFamily, Drawfont.SizeInPoints / HundredthsPrintController.PointsPerHundredth, Drawfont.Style)
        End If
    End Sub

    Private Sub PrintDocument_EndPrint(ByVal sender As System.Object, ByVal e As PrintEventArgs) Handles PrintDocument1.EndPrint, PrintDocument2.EndPrint, PrintDocument3.EndPrint, PrintDocument4.EndPrint, PrintDocument5.EndPrint, PrintDocument6.EndPrint, PrintDocument7.EndPrint, PrintDocument8.EndPrint
        If DrawfontOnScreen IsNot Nothing Then
            Drawfont = DrawfontOnScreen
            DrawfontOnScreen = Nothing
        End If
    End Sub

    ''' <summary>Scales each printed page from the points Mono counts to hundredths of an inch.</summary>
    Private Class HundredthsPrintController
        Inherits StandardPrintController

        Friend Const PointsPerHundredth As Single = 0.72

        Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As System.Drawing.Graphics
            Dim Page As System.Drawing.Graphics = MyBase.OnStartPage(document, e)
            ' Mono hands the same Graphics to every page of a run, so the scale is set anew.
            Page.ResetTransform()
            Page.ScaleTransform(PointsPerHundredth, PointsPerHundredth)
            Return Page
        End Function
    End Class

End Class

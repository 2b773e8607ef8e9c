' Stand-in for the commercial EO.Pdf library: a font made from a System.Drawing.Font, and a point
' in PDF points.

Namespace Drawing

    Public Class PdfFont
        Friend ReadOnly Inner As XFont

        Public Sub New(ByVal font As System.Drawing.Font)
            Inner = New XFont(font.FontFamily.Name, font.SizeInPoints, CType(font.Style, XFontStyle))
        End Sub
    End Class

    Public Structure PdfPoint
        Public ReadOnly Property X As Single
        Public ReadOnly Property Y As Single

        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

End Namespace

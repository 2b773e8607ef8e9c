' Stand-in for the commercial EO.Pdf library: the text layer and text fragments that the program
' adds to a page.
Namespace Contents

    Public Enum PdfTextPositionMode
        ''' <summary>The first fragment's offset is from the page's bottom-left corner, a later
        ''' fragment's from the fragment before it.</summary>
        [Default]
    End Enum

    Public Class PdfTextLayer
        Public Property Font As Drawing.PdfFont
        Public Property NonStrokingColor As System.Drawing.Color = System.Drawing.Color.Black
        Public ReadOnly Property Contents As New List(Of PdfTextContent)
    End Class

    Public Class PdfTextContent
        Public ReadOnly Property Text As String
        Public Property PositionMode As PdfTextPositionMode
        Public Property Offset As Drawing.PdfPoint

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub
    End Class

End Namespace

' Stand-in for the commercial EO.Pdf library (not served by any registry here): the documents,
' pages and licence entry point that the program calls, working through PdfSharpCore.

''' <summary>Keeps the licence key it is handed; it validates nothing.</summary>
Public NotInheritable Class Runtime
    Public Shared Property LicenseKey As String

    Public Shared Sub AddLicense(ByVal key As String)
        LicenseKey = key
    End Sub
End Class

Public Class PdfDocument
    Private ReadOnly Inner As PdfSharpCore.Pdf.PdfDocument
    Public ReadOnly Property Pages As New List(Of PdfPage)

    Public Sub New()
        Me.New(New PdfSharpCore.Pdf.PdfDocument())
    End Sub

    Public Sub New(ByVal fileName As String)
        Me.New(PdfReader.Open(fileName, PdfDocumentOpenMode.Modify))
    End Sub

    Private Sub New(ByVal document As PdfSharpCore.Pdf.PdfDocument)
        Inner = document
        For Each page As PdfSharpCore.Pdf.PdfPage In Inner.Pages
            Pages.Add(New PdfPage(page))
        Next
    End Sub

    ''' <summary>A new document with the pages of all the given documents, in order.</summary>
    Public Shared Function Merge(ByVal documents As PdfDocument()) As PdfDocument
        Dim merged As New PdfSharpCore.Pdf.PdfDocument()
        For Each document As PdfDocument In documents
            Using stream As New MemoryStream()
                document.Save(stream)
                Dim source As PdfSharpCore.Pdf.PdfDocument = PdfReader.Open(stream, PdfDocumentOpenMode.Import)
                For Each page As PdfSharpCore.Pdf.PdfPage In source.Pages
                    merged.AddPage(page)
                Next
            End Using
        Next
        Return New PdfDocument(merged)
    End Function

    Public Sub Save(ByVal fileName As String)
        Using stream As New FileStream(fileName, FileMode.Create, FileAccess.Write)
            Save(stream)
        End Using
    End Sub

    Private Sub Save(ByVal stream As Stream)
        For Each page As PdfPage In Pages
            page.DrawLayers()
        Next
        Inner.Save(stream, False)
    End Sub
End Class

Public Class PdfPage
    Private ReadOnly Inner As PdfSharpCore.Pdf.PdfPage
    Public ReadOnly Property Contents As New List(Of Contents.PdfTextLayer)

    Friend Sub New(ByVal page As PdfSharpCore.Pdf.PdfPage)
        Inner = page
    End Sub

    ''' <summary>
    ''' Draws each added layer's strings once: the first at its offset from the page's bottom-left
    ''' corner, each later one at its offset from the one before it.
    ''' </summary>
    Friend Sub DrawLayers()
        If Contents.Count = 0 Then Return
        Using graphics As XGraphics = XGraphics.FromPdfPage(Inner, XGraphicsPdfPageOptions.Append)
            For Each layer As Contents.PdfTextLayer In Contents
                Dim brush As New XSolidBrush(XColor.FromArgb(layer.NonStrokingColor.ToArgb()))
                Dim x As Double = 0, y As Double = 0
                For Each content As Contents.PdfTextContent In layer.Contents
                    x += content.Offset.X
                    y += content.Offset.Y
                    graphics.DrawString(content.Text, layer.Font.Inner, brush, x, Inner.Height.Point - y, XStringFormats.BaseLineLeft)
                Next
            Next
        End Using
        Contents.Clear()
    End Sub
End Class

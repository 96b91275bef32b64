''' <summary>
''' A RichTextBox that prints its text page by page; the main window's notes box and the report
''' copy of it are of this type. Under Mono there is no EM_FORMATRANGE, so a page is laid out with
''' GDI+: the plain text in the box's font and colour, wrapped at word boundaries within the page
''' margins, whole lines only.
''' </summary>
Public Class PrintableRichTextBox
    Inherits RichTextBox

    ''' <summary>
    ''' The layout that FormatPage keeps for the pages of one print job.
    ''' </summary>
    Private _pageFormat As StringFormat

    ''' <summary>
    ''' Lays out the text from charFrom up to charTo in the margins of the page of e and, unless
    ''' measureOnly, draws it there. Returns the index of the first character that did not fit,
    ''' where the next page resumes, or charTo when the rest fitted.
    ''' </summary>
    Public Function FormatPage(ByVal measureOnly As Boolean, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal charFrom As Integer, ByVal charTo As Integer) As Integer
        Dim textEnd As Integer = Math.Min(charTo, Text.Length)
        If charFrom >= textEnd Then Return charTo

        If _pageFormat Is Nothing Then
            _pageFormat = New StringFormat(StringFormat.GenericTypographic)
            _pageFormat.FormatFlags = _pageFormat.FormatFlags Or StringFormatFlags.LineLimit
        End If

        Dim pageText As String = Text.Substring(charFrom, textEnd - charFrom)
        Dim bounds As RectangleF = e.MarginBounds
        Dim charsFitted, linesFilled As Integer
        e.Graphics.MeasureString(pageText, Font, bounds.Size, _pageFormat, charsFitted, linesFilled)

        If Not measureOnly Then
            Using brush As New SolidBrush(ForeColor)
                e.Graphics.DrawString(pageText.Substring(0, charsFitted), Font, brush, bounds, _pageFormat)
            End Using
        End If

        If charFrom + charsFitted >= textEnd Then Return charTo
        Return charFrom + charsFitted
    End Function

    ''' <summary>
    ''' Releases the layout kept by FormatPage; called when the print job ends.
    ''' </summary>
    Public Sub ClearFormatCache()
        If _pageFormat IsNot Nothing Then
            _pageFormat.Dispose()
            _pageFormat = Nothing
        End If
    End Sub

End Class

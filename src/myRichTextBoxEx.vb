Imports System.Drawing.Printing

''' <summary>
''' A RichTextBox that can print its own text, in plain black in the box's font.
''' </summary>
Public Class myRichTextBoxEx
    Inherits RichTextBox

    ' The text not printed yet; each page takes what fits from its start.
    Private TextLeftToPrint As String

    ''' <summary>
    ''' Prints the whole text on the default printer, as many pages as it needs, without a dialog.
    ''' </summary>
    Public Sub PrintRichTextContents()
        Using doc As New PrintDocument()
            AddHandler doc.PrintPage, AddressOf PrintPage
            TextLeftToPrint = Me.Text
            doc.Print()
        End Using
    End Sub

    Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' A RectangleF the size of the page inside the margins.
        Dim stringformat As New StringFormat()
        Dim font As Font = Me.Font
        Dim layout_rect As New RectangleF(
            e.MarginBounds.Left, e.MarginBounds.Top,
            e.MarginBounds.Width, e.MarginBounds.Height)

        ' The same size less the room for one line of text, so the last line is never cut.
        Dim layout_size As New SizeF(
            e.MarginBounds.Width,
            e.MarginBounds.Height - font.GetHeight(e.Graphics))

        ' Show as many whole lines of text as fit on the page.
        stringformat.Trimming = StringTrimming.Word

        ' Find out how many characters of the text will fit.
        Dim characters_fitted As Integer
        Dim lines_fitted As Integer
        e.Graphics.MeasureString(TextLeftToPrint, font,
            layout_size, stringformat, characters_fitted,
            lines_fitted)

        ' Print the characters that fit.
        e.Graphics.DrawString(TextLeftToPrint.Substring(0, characters_fitted), font, Brushes.Black,
            layout_rect, stringformat)

        ' Keep the rest for the next page. When nothing fits at all, stop rather than print
        ' blank pages forever.
        If characters_fitted > 0 AndAlso characters_fitted < TextLeftToPrint.Length Then
            TextLeftToPrint = TextLeftToPrint.Substring(characters_fitted)
            e.HasMorePages = True
        Else
            TextLeftToPrint = ""
            e.HasMorePages = False
        End If
    End Sub

End Class

Imports System.Drawing.Printing

''' <summary>
''' A RichTextBox that can print its own text, in plain black in the box's font.
''' </summary>
Public Class myRichTextBoxEx
    Inherits RichTextBox

    ' The lines not printed yet: the text broken at spaces into lines as wide as the page.
    Private LinesLeftToPrint As Queue(Of String)

    ''' <summary>
    ''' Prints the whole text on the default printer, as many pages as it needs, without a dialog.
    ''' </summary>
    Public Sub PrintRichTextContents()
        Using doc As New PrintDocument()
            AddHandler doc.PrintPage, AddressOf PrintPage
            LinesLeftToPrint = Nothing
            doc.Print()
        End Using
    End Sub

    ''' <summary>
    ''' Prints as many whole lines as fit inside the margins and keeps the rest for the next page.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim PageState = e.Graphics.Save()
        ' Under Mono, libgdiplus draws printed text at 96/72 of the page's units; scaled back, the
        ' text lands where it was measured.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Graphics.ScaleTransform(0.75F, 0.75F)
        If LinesLeftToPrint Is Nothing Then LinesLeftToPrint = New Queue(Of String)(BreakLines(e.Graphics, e.MarginBounds.Width))

        Dim LineHeight As Single = Me.Font.GetHeight(e.Graphics)
        Dim Y As Single = e.MarginBounds.Top
        Do While LinesLeftToPrint.Count > 0 AndAlso Y + LineHeight <= e.MarginBounds.Bottom
            e.Graphics.DrawString(LinesLeftToPrint.Dequeue(), Me.Font, Brushes.Black, e.MarginBounds.Left, Y, StringFormat.GenericTypographic)
            Y += LineHeight
        Loop
        e.Graphics.Restore(PageState)
        e.HasMorePages = LinesLeftToPrint.Count > 0
    End Sub

    Private Function BreakLines(Page As Graphics, Width As Single) As List(Of String)
        Dim Lines As New List(Of String)
        For Each Paragraph In Me.Text.Replace(vbCr, "").Split(CChar(vbLf))
            Dim Line As String = ""
            For Each Word In Paragraph.Split(" "c)
                Dim Longer As String = If(Line = "", Word, Line & " " & Word)
                If Line <> "" AndAlso Page.MeasureString(Longer, Me.Font, PointF.Empty, StringFormat.GenericTypographic).Width > Width Then
                    Lines.Add(Line)
                    Line = Word
                Else
                    Line = Longer
                End If
            Next
            Lines.Add(Line)
        Next
        Return Lines
    End Function

End Class

''' <summary>
''' Serves as a pop-up editor for one field of its owner form: menu items cut, copy, paste, colour
''' or underline text in MODIFIERtxtbx, and closing the form offers to write that box's text back
''' into whichever owner control has focus.
''' </summary>
Public Class DETAILED_FIELD
    Private Sub CUTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CUTToolStripMenuItem.Click
        ' Cut, Copy and Paste act on the current selection and go through the system clipboard.
        Me.MODIFIERtxtbx.Cut()
    End Sub

    Private Sub COPYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COPYToolStripMenuItem.Click
        Me.MODIFIERtxtbx.Copy()
    End Sub

    Private Sub PASTEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PASTEToolStripMenuItem.Click
        Me.MODIFIERtxtbx.Paste()
    End Sub

    Private Sub BOLDToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub REDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles REDToolStripMenuItem.Click
        ' With nothing selected, the colour applies to text typed next at the caret.
        Me.MODIFIERtxtbx.SelectionColor = Color.Red
    End Sub

    Private Sub UNDERLINEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UNDERLINEToolStripMenuItem.Click
        ' The new font keeps the selection's family and size but takes Underline as its whole
        ' style, so bold or italic is replaced.
        Me.MODIFIERtxtbx.SelectionFont = New Font(Me.MODIFIERtxtbx.SelectionFont, FontStyle.Underline)
    End Sub

    Private Sub DETAILED_FIELD_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Needs an Owner; its focused control receives the text. Asked on every close, edited or
        ' not; No keeps the owner's field unchanged.
        If MsgBox("DO YOU WANT TO SAVE THESE MODIFICATIONS IN " & Me.Owner.ActiveControl.Name & " ?", MsgBoxStyle.YesNo, "W A R N I N G") = MsgBoxResult.Yes Then
            ' Leading and trailing whitespace is dropped.
            Me.Owner.ActiveControl.Text = Me.MODIFIERtxtbx.Text.Trim
        End If
    End Sub

End Class

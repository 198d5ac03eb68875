Partial Public Class BUILD_INDEX_BOARD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces one value in the chosen field on every grid row, then saves.
    ''' </summary>
    Private Sub FILLspecificBTN_Click(sender As Object, e As EventArgs) Handles FILLspecificBTN.Click

        ' A VB string equals Nothing when it is empty, so an empty replacement box, like a field
        ' not chosen, ends here with no row changed and nothing saved.
        If ToReplacementTXT.Text = Nothing Or SpecificFIELD.SelectedItem Is Nothing Then Exit Sub

        ' SelectedItem is an Object, so Trim and ToUpper bind late, and the combo items must be
        ' strings.
        ' Labels are matched against the trimmed, upper-cased selection, so combo text must spell
        ' these names exactly apart from case and outer spaces. The last six names map to CBEmpty
        ' boxes, not to boxes of the same name.
        Select Case SpecificFIELD.SelectedItem.Trim.ToUpper
            Case "LITURGY"
                FILLITEM(CBLiturgyTextBox)
            Case "ANTIPHONS"
                FILLITEM(CBAntiphonsTextBox)
            Case "ISODHIKON"
                FILLITEM(CBIsodhikonTextBox)
            Case "TROPARION1"
                FILLITEM(CBTrop1TextBox)
            Case "TROPARION2"
                FILLITEM(CBTrop2TextBox)
            Case "TROPARION3"
                FILLITEM(CBTrop3TextBox)
            Case "TITULAR"
                FILLITEM(CBTitularTextBox)
            Case "KONDAKION"
                FILLITEM(CBKondakionTextBox)
            Case "TRISAGION"
                FILLITEM(CBTrisagionTextBox)
            Case "EPISTLE"
                FILLITEM(CBEpistleTextBox)
            Case "GOSPEL"
                FILLITEM(CBGospelTextBox)
            Case "HIRMOS"
                FILLITEM(CBHirmosTextBox)
            Case "KINONIKON"
                FILLITEM(CBKinonikonTextBox)
            Case "POSTCOM"
                FILLITEM(CBPostComTextBox)
            Case "APOLYSIS"
                FILLITEM(CBApolysisTextBox)
            Case "SPECIAL"
                FILLITEM(CBSpecialTextBox)
            Case "ORTHROS"
                FILLITEM(CBOrthrosTextBox)
            Case "COLOR"
                FILLITEM(CBEmpty4TextBox)
            Case "UPPERBOX"
                FILLITEM(CBEmpty5TextBox)
            Case "BOTTOMBOX"
                FILLITEM(CBEmpty6TextBox)
            Case "TRIODIONCLASS"
                FILLITEM(CBEmpty10TextBox)
            Case "MENAIONCLASS"
                FILLITEM(CBEmpty11TextBox)
            Case "ALITURGICAL"
                FILLITEM(CBEmpty9TextBox)
            Case "LITURGICALREADINGS"
                FILLITEM(CBEmpty3TextBox)
        End Select

        MsgBox("FILLED And SAVED")

    End Sub

    ''' <summary>
    ''' Walks the grid rows from last to first, so the first row is left current. Matching ignores
    ''' case and outer spaces, and the written value is trimmed and upper-cased: with From "tone 1",
    ''' a box showing " Tone 1 " gets the upper-cased replacement.
    ''' </summary>
    Private Sub FILLITEM(ByVal Boxtxtbox As TextBox)

        ' iterate through the datagrid instead of the checkerboardbindingsource.
        For n = CheckerBoardDataGridView.RowCount - 1 To 0 Step -1

            ' The comparison reads only the text box, never the cell, so each row is tested only
            ' through what the box shows once this row is current.
            CheckerBoardDataGridView.CurrentCell = CheckerBoardDataGridView.Rows(n).Cells(0)
            CheckerBoardDataGridView.Rows(n).Selected = True

            If FromTXT.Text.Trim.ToUpper = Boxtxtbox.Text.Trim.ToUpper Then
                Boxtxtbox.Text = ToReplacementTXT.Text.Trim.ToUpper
            End If
        Next
        ' One save after the loop writes every changed row at once.
        ToolStripButton1.PerformClick()

    End Sub

    ''' <summary>
    ''' Order matters: Validate commits the focused control's pending edit, EndEdit pushes the
    ''' current row's edit into the table, and only then does Update write added, changed and
    ''' deleted rows to the database.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.Validate()
        Me.CheckerBoardBindingSource1.EndEdit()
        Me.CheckerBoardTableAdapter1.Update(Me.Typiconc_QualeNorDataSet.CheckerBoard)
    End Sub

    ''' <summary>
    ''' The default form instance is disposed after the modal close, so the next use creates a fresh
    ''' one.
    ''' </summary>
    Private Sub CheckSymbolsButton_Click(sender As Object, e As EventArgs) Handles CheckSymbolsButton.Click
        LIST_USED_SYMBOLS.ShowDialog()
        LIST_USED_SYMBOLS.Dispose()
    End Sub

    Private Sub BuildTheBoard_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Asked on every close; No closes without saving.
        If MsgBox("DO YOU WANT TO SAVE?", MsgBoxStyle.YesNo, "W A R N I N G") = MsgBoxResult.Yes Then
            ToolStripButton1.PerformClick()
        End If

        ' Stopped and disposed whatever the answer, so the timer cannot tick after the form has
        ' closed.
        Timer1.Stop()
        Timer1.Dispose()

    End Sub

End Class

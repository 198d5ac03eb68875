''' <summary>
''' A form for browsing and editing SpecialSaturday rows, with the matching SStReadings and
''' DetailedSSat rows shown beside them, all from one dataset. On load it fills the three tables and
''' moves to the row given by HEAD_FORM.CalendarIndex. Selecting a grid row filters the two detail
''' panes to that row's index. Clicking a detailed text box opens the shared DETAILED_FIELD dialog,
''' seeded with that box's text. Saving commits pending edits and writes the three tables in one
''' transaction. Closing the form offers to run that same save first.
''' </summary>
Public Class BASIC_SSAT
    Private Sub BASIC_SSAT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If one Fill throws, the fills after it are skipped and its message is shown, but the
            ' form still opens with whatever tables did load.
            Me.SpecialSaturdayTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.SpecialSaturday)
            Me.SStReadingsTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.SStReadings)
            Me.DetailedSSatTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedSSat)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' CalendarIndex is treated as one-based, so a value of 3 sets position 2, which is the
        ' third row. This line runs even when a fill failed above.
        Me.SpecialSaturdayBindingSource.Position = HEAD_FORM.CalendarIndex - 1
    End Sub
    ''' <summary>
    ''' Val reads only the leading number, so a box holding "12a" filters on 12.
    ''' </summary>
    Private Sub SpecialSaturdayDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpecialSaturdayDataGridView.SelectionChanged
        ' Both detail panes are keyed to the SSAT-Index text shown in the bound box. Only
        ' SStReadings rows with that SStIndex and DetailedSSat rows with that dSt-Index stay
        ' visible. Val makes an empty box 0, which matches no row.
        Me.SStReadingsBindingSource.Filter = "[SStIndex] = " & Val(SSAT_IndexTextBox.Text)
        Me.DetailedSSatBindingSource.Filter = "[dSt-Index] = " & Val(SSAT_IndexTextBox.Text)
    End Sub
    ''' <summary>
    ''' Every click handler from here through Field3 follows the same three steps, each with its own
    ''' box. The box's current text is copied into the dialog's MODIFIERtxtbx before it is shown, so
    ''' the dialog opens on the stored value. ShowDialog blocks until the dialog closes. The handler
    ''' writes nothing back to the box itself, which is passed only as the dialog's owner.
    ''' </summary>
    Private Sub DSt_IsozikonTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_IsozikonTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_IsozikonTextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_IsozikonTextBox)
        ' Disposing the default DETAILED_FIELD instance makes the next access create a fresh one,
        ' so nothing left from this edit carries over to the next field opened.
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_Troparion1TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_Troparion1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_Troparion1TextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_Troparion1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_Troparion2TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_Troparion2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_Troparion2TextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_Troparion2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_Troparion3TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_Troparion3TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_Troparion3TextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_Troparion3TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_Kondakion1TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_Kondakion1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_Kondakion1TextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_Kondakion1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_Kondakion2TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_Kondakion2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_Kondakion2TextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_Kondakion2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_TrisagionTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_TrisagionTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_TrisagionTextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_TrisagionTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    ''' <summary>
    ''' A new detailed field needs its own handler of this same shape, joined to its box by a
    ''' Handles clause.
    ''' </summary>
    Private Sub DSt_Liturgy_EpistleTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_Liturgy_EpistleTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_Liturgy_EpistleTextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_Liturgy_EpistleTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_Liturgy_GospelTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_Liturgy_GospelTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_Liturgy_GospelTextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_Liturgy_GospelTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_HirmosTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_HirmosTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_HirmosTextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_HirmosTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_KinonikonTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_KinonikonTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_KinonikonTextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_KinonikonTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_ApolysisTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_ApolysisTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_ApolysisTextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_ApolysisTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_AntiphonsTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_AntiphonsTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_AntiphonsTextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_AntiphonsTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_Field1TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_Field1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_Field1TextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_Field1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_Field2TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_Field2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_Field2TextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_Field2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSt_Field3TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DSt_Field3TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSt_Field3TextBox.Text
        DETAILED_FIELD.ShowDialog(DSt_Field3TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub SpecialSaturdayBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialSaturdayBindingNavigatorSaveItem.Click
        ' Validate and the EndEdit calls push any half-finished edit into the dataset rows.
        ' Without them, the value still being typed would not be part of the Update calls below.
        Me.Validate()
        DetailedSSatBindingSource.EndEdit()
        SStReadingsBindingSource.EndEdit()
        SpecialSaturdayBindingSource.EndEdit()

        ' The tables are written in one transaction, parent table first. When one fails, none is
        ' written, its message is shown and the edits stay on the form to be saved again.
        Try
            Using Save As New Transactions.TransactionScope()
                Me.SpecialSaturdayTableAdapter.Update(Typiconc_QualeNorDataSet.SpecialSaturday)
                Me.SStReadingsTableAdapter.Update(Typiconc_QualeNorDataSet.SStReadings)
                Me.DetailedSSatTableAdapter.Update(Typiconc_QualeNorDataSet.DetailedSSat)
                ' Complete must stay the last step in the Using block. Leaving the block without
                ' reaching it rolls back all three updates.
                Save.Complete()
            End Using
            ' This is reached only after the scope committed. It marks every row as unchanged, so
            ' the next save does not send these edits again.
            Typiconc_QualeNorDataSet.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub BASIC_SSAT_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering Yes runs the save button's handler. Whatever the answer or the outcome of the
        ' save, the form still closes, because e.Cancel is never set. A failed save only shows its
        ' message.
        If MsgBox("DO YOU WANT TO SAVE?", vbYesNo, "W A R N I N G") = vbYes Then SpecialSaturdayBindingNavigatorSaveItem.PerformClick()
    End Sub
End Class

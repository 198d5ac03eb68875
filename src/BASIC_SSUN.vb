''' <summary>
''' Loads three tables of one typed dataset, lets the user browse SpecialSun rows and edit the
''' matching SSnReadings and DetailedSSun rows, then writes all three tables back in one
''' transaction. The starting SpecialSun row comes from HEAD_FORM.CalendarIndex. Each change of grid
''' selection re-filters the other two binding sources on the selected row's index. Clicking a DSS_
''' text box opens DETAILED_FIELD with that box's text. Closing the form asks whether to save and,
''' on yes, runs the same handler as the navigator's save button.
''' </summary>
Public Class BASIC_SSUN
    Private Sub BASIC_SSUN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The fills run in order inside one Try. A failing fill shows its message and skips
            ' the tables after it, which stay empty, and the form still opens.
            Me.DetailedSSunTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedSSun)
            Me.SpecialSunTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.SpecialSun)
            Me.SSnReadingsTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.SSnReadings)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

        ' This runs after the Try, even when a fill failed. Position is zero-based, so a
        ' CalendarIndex of 5 selects position 4, the fifth SpecialSun row in the binding source's
        ' order.
        SpecialSunBindingSource.Position = HEAD_FORM.CalendarIndex - 1
    End Sub

    Private Sub SpecialSunDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles SpecialSunDataGridView.SelectionChanged
        ' SSUN_IndexTextBox is bound to the current SpecialSun row, so its text follows the grid
        ' selection. Square brackets are required because names like dSS-Index contain a hyphen.
        ' Val makes an empty box 0, which matches no row.
        SSnReadingsBindingSource.Filter = "[SSnIndex] = " & Val(SSUN_IndexTextBox.Text)

        ' Val reads only the leading number, so a box text of "7" builds the filter "[dSS-Index] =
        ' 7", and both detail lists follow the same SpecialSun row.
        DetailedSSunBindingSource.Filter = "[dSS-Index] = " & Val(SSUN_IndexTextBox.Text)

    End Sub

    ''' <summary>
    ''' Every DSS_ handler below follows this pattern. It copies the clicked box's text into the
    ''' dialog's MODIFIERtxtbx before showing it and passes the box as the owner, so the call blocks
    ''' until the dialog closes.
    ''' </summary>
    Private Sub DSS_AntiphonsTextBox_Click(sender As Object, e As EventArgs) Handles DSS_AntiphonsTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_AntiphonsTextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_AntiphonsTextBox)
        ' Reached through its class name, DETAILED_FIELD is the form's default instance. Disposing
        ' it after each use makes the next click get a new instance instead of a disposed one.
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DSS_IsozikonTextBox_click(sender As Object, e As EventArgs) Handles DSS_IsozikonTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_IsozikonTextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_IsozikonTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_Troparion1TextBox_click(sender As Object, e As EventArgs) Handles DSS_Troparion1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_Troparion1TextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_Troparion1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_Troparion2TextBox_click(sender As Object, e As EventArgs) Handles DSS_Troparion2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_Troparion2TextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_Troparion2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_Troparion3TextBox_click(sender As Object, e As EventArgs) Handles DSS_Troparion3TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_Troparion3TextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_Troparion3TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_ApolysisTextBox_click(sender As Object, e As EventArgs) Handles DSS_ApolysisTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_ApolysisTextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_ApolysisTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_Kondakion2TextBox_click(sender As Object, e As EventArgs) Handles DSS_Kondakion2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_Kondakion2TextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_Kondakion2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_TrisagionTextBox_click(sender As Object, e As EventArgs) Handles DSS_TrisagionTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_TrisagionTextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_TrisagionTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_Liturgy_EpistleTextBox_click(sender As Object, e As EventArgs) Handles DSS_Liturgy_EpistleTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_Liturgy_EpistleTextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_Liturgy_EpistleTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_Liturgy_GospelTextBox_click(sender As Object, e As EventArgs) Handles DSS_Liturgy_GospelTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_Liturgy_GospelTextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_Liturgy_GospelTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_HirmosTextBox_click(sender As Object, e As EventArgs) Handles DSS_HirmosTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_HirmosTextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_HirmosTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_KinonikonTextBox_click(sender As Object, e As EventArgs) Handles DSS_KinonikonTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_KinonikonTextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_KinonikonTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_Kondakion1TextBox_click(sender As Object, e As EventArgs) Handles DSS_Kondakion1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_Kondakion1TextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_Kondakion1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_Field1TextBox_click(sender As Object, e As EventArgs) Handles DSS_Field1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_Field1TextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_Field1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_Field2TextBox_click(sender As Object, e As EventArgs) Handles DSS_Field2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_Field2TextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_Field2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DSS_Field3TextBox_click(sender As Object, e As EventArgs) Handles DSS_Field3TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DSS_Field3TextBox.Text
        DETAILED_FIELD.ShowDialog(DSS_Field3TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub SpecialSunBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles SpecialSunBindingNavigatorSaveItem.Click
        ' Validate commits the value still being typed in the focused control, and EndEdit pushes
        ' each binding source's pending row edit into the dataset. Without these steps the last
        ' change would not reach Update.
        Me.Validate()
        Me.SpecialSunBindingSource.EndEdit()
        Me.SSnReadingsBindingSource.EndEdit()
        Me.DetailedSSunBindingSource.EndEdit()
        ' The three updates run in one transaction: when one fails, none is written, its message
        ' is shown and the edits stay on the form to be saved again.
        Try
            ' The Update calls made inside the scope enlist in its ambient transaction. Complete
            ' is reached only when all three succeed, and the commit happens as the Using block
            ' ends inside the Try, so the catch also shows a failed commit.
            Using Save As New Transactions.TransactionScope()
                Me.DetailedSSunTableAdapter.Update(Me.Typiconc_QualeNorDataSet.DetailedSSun)
                Me.SpecialSunTableAdapter.Update(Me.Typiconc_QualeNorDataSet.SpecialSun)
                Me.SSnReadingsTableAdapter.Update(Me.Typiconc_QualeNorDataSet.SSnReadings)
                Save.Complete()
            End Using
            ' This runs only after a committed save and marks every row unchanged, so the next
            ' save does not send the same changes again.
            Me.Typiconc_QualeNorDataSet.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BASIC_SSUN_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Choosing Yes runs the save handler through the button's click. The close goes on in
        ' either case, even when the save shows an error, because e.Cancel is never set.
        If MsgBox("DO YOU WANT TO SAVE?", vbYesNo, "W A R N I N G") = vbYes Then
            SpecialSunBindingNavigatorSaveItem.PerformClick()
        End If

    End Sub
End Class

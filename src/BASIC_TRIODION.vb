''' <summary>
''' Editor for one Triodion entry. The grid on the left lists the entries. The T boxes edit the
''' selected Triodion row. The dt boxes and tv boxes show the DetailedTriodion and tvReadings rows
''' that share its index.
''' </summary>
Public Class BASIC_TRIODION
    ''' <summary>
    ''' Loads all three tables and then moves to the entry chosen on the head form.
    ''' HEAD_FORM.TriodionIndex counts from one and Position counts from zero. For example,
    ''' TriodionIndex 5 selects the fifth row in the grid, at Position 4. This matches the intended
    ''' entry only while the grid rows stay in index order with no gaps.
    ''' </summary>
    Private Sub BASIC_TRIODION_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '-------------------------------------------------------------------------------
        ' DETAILEDTRIODION TABLE
        ' TRIODION TABLE
        ' TVREADINGS TABLE
        '-------------------------------------------------------------------------------
        Try
            ' All three fills share one Try block. If this fill throws, the two fills after it are
            ' skipped. The message is shown and the form still opens, with those tables left
            ' empty.
            DetailedTriodionTableAdapter.Fill(Typiconc_QualeNorDataSet.DetailedTriodion)

            ' The grid and navigator bind to this table. Setting Position after the Try depends on
            ' this fill having put rows in it.
            TriodionTableAdapter.Fill(Typiconc_QualeNorDataSet.Triodion)

            ' Readings are filled last. The first SelectionChanged can occur while this table is
            ' still empty, which leaves the readings pane blank until the selection changes again.
            TvReadingsTableAdapter.Fill(Typiconc_QualeNorDataSet.tvReadings)

        Catch ex As Exception
            '----shows discript of what was caught
            MessageBox.Show(ex.Message)
        End Try
        '-------------------------------------------------------------------------------
        ' SETS TRIODION GRID TO HEAD FORMS DATAGRID LOCATION
        '-------------------------------------------------------------------------------
        TriodionBindingSource.Position = HEAD_FORM.TriodionIndex - 1

    End Sub
    '-------------------------------------------------------------------------------
    ' CHANGES INDEX EVERYTIME USER CHANGES ROW ON TRIODION GRID
    '-------------------------------------------------------------------------------
    Private Sub TriodionDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TriodionDataGridView.SelectionChanged
        '-------------------------------------------------------------------------------
        ' T-INDEX CHANGES ALL OTHER DATA ON THE TABLES DUE TO IT SERVING AS THE PRIMARY
        ' KEY IN ALL THE TABLES IN THE TRIODION DATABASE
        '-------------------------------------------------------------------------------
        TvReadingsBindingSource.Filter = "[tvIndex] = " & Val(T_IndexTextBox.Text)
        ' The readings filter above and this detail filter both take the key from T_IndexTextBox.
        ' That box is bound to the current Triodion row, so both panes follow the selected grid
        ' row. Val makes an empty box 0, which matches no row.
        DetailedTriodionBindingSource.Filter = "[dt-Index] = " & Val(T_IndexTextBox.Text)
    End Sub
    ''' <summary>
    ''' Opens the default instance of DETAILED_FIELD as a modal dialog, preloaded with this box's
    ''' text, and passes the box as the owner. The handlers that follow for the other detail boxes
    ''' repeat this pattern exactly.
    ''' </summary>
    Private Sub Dt_AntiphonsTextBox_click(sender As Object, e As EventArgs) Handles Dt_AntiphonsTextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_AntiphonsTextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_AntiphonsTextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Same pattern as the Antiphons handler. Dispose runs after ShowDialog returns, so the next
    ''' click on any detail box uses a new default instance, not the hidden one from the last edit.
    ''' </summary>
    Private Sub Dt_IsozikonTextBox_click(sender As Object, e As EventArgs) Handles Dt_IsozikonTextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_IsozikonTextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_IsozikonTextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_Troparion1TextBox_click(sender As Object, e As EventArgs) Handles Dt_Troparion1TextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_Troparion1TextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_Troparion1TextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_Troparion2TextBox_click(sender As Object, e As EventArgs) Handles Dt_Troparion2TextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_Troparion2TextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_Troparion2TextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_Troparion3TextBox_click(sender As Object, e As EventArgs) Handles Dt_Troparion3TextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_Troparion3TextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_Troparion3TextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_Kondakion1TextBox_click(sender As Object, e As EventArgs) Handles Dt_Kondakion1TextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_Kondakion1TextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_Kondakion1TextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_Kondakion2TextBox_click(sender As Object, e As EventArgs) Handles Dt_Kondakion2TextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_Kondakion2TextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_Kondakion2TextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_TrisagionTextBox_click(sender As Object, e As EventArgs) Handles Dt_TrisagionTextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_TrisagionTextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_TrisagionTextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_Liturgy_EpistleTextBox_click(sender As Object, e As EventArgs) Handles Dt_Liturgy_EpistleTextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_Liturgy_EpistleTextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_Liturgy_EpistleTextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_Liturgy_GospelTextBox_click(sender As Object, e As EventArgs) Handles Dt_Liturgy_GospelTextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_Liturgy_GospelTextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_Liturgy_GospelTextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_HirmosTextBox_click(sender As Object, e As EventArgs) Handles Dt_HirmosTextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_HirmosTextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_HirmosTextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_KinonikonTextBox_click(sender As Object, e As EventArgs) Handles Dt_KinonikonTextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_KinonikonTextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_KinonikonTextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_ApolysisTextBox_click(sender As Object, e As EventArgs) Handles Dt_ApolysisTextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_ApolysisTextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_ApolysisTextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' The three Field boxes are laid out beside the Orthros Gospel, Prayer and Petitions captions,
    ''' but they open the same editor as the named boxes.
    ''' </summary>
    Private Sub Dt_Field1TextBox_click(sender As Object, e As EventArgs) Handles Dt_Field1TextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_Field1TextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_Field1TextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_Field2TextBox_click(sender As Object, e As EventArgs) Handles Dt_Field2TextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_Field2TextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_Field2TextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    Private Sub Dt_Field3TextBox_click(sender As Object, e As EventArgs) Handles Dt_Field3TextBox.Click
        '-------------------------------------------------------------------------------
        ' MAIN PURPOSE = CREATES AREA TO TYPE IN HARD TO DISPLAY DOXASTICON DATA
        ' LOADS THE CONTENTS OF SELECTED TEXTBOX INTO MODIFIERtxtbx FOR EDITING
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.MODIFIERtxtbx.Text = Dt_Field3TextBox.Text
        '-------------------------------------------------------------------------------
        ' DETAILED_FIELD ~ LARGER FORM FOR DATA ENTRY
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.ShowDialog(Dt_Field3TextBox)
        '-------------------------------------------------------------------------------
        DETAILED_FIELD.Dispose()
        '-------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Validate comes first so that text still being typed in the focused box is pushed into its
    ''' bound row. Without it, the last edit before pressing Save would be missing from the data
    ''' tables.
    ''' </summary>
    Private Sub TriodionBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TriodionBindingNavigatorSaveItem.Click
        '-------------------------------------------------------------------------------
        Me.Validate()
        '-------------------------------------------------------------------------------
        Me.TriodionBindingSource.EndEdit()
        ' Each binding source keeps its own pending edit on its current row. If any EndEdit call
        ' is left out, that table's last change stays uncommitted and its Update will not send it.
        Me.DetailedTriodionBindingSource.EndEdit()
        ' The readings source is filtered to one row, so this commits only the edit on that
        ' visible row.
        Me.TvReadingsBindingSource.EndEdit()
        '-------------------------------------------------------------------------------
        ' The three tables are written in one transaction: when one fails, none is written, its
        ' message is shown and the edits stay on the form to be saved again.
        Try
            Using Save As New Transactions.TransactionScope()
                Me.DetailedTriodionTableAdapter.Update(Me.Typiconc_QualeNorDataSet.DetailedTriodion)
                Me.TriodionTableAdapter.Update(Me.Typiconc_QualeNorDataSet.Triodion)
                ' Readings are written last.
                Me.TvReadingsTableAdapter.Update(Me.Typiconc_QualeNorDataSet.tvReadings)
                Save.Complete()
            End Using
            Me.Typiconc_QualeNorDataSet.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This asks on every close, even when nothing was edited. Cancel is never set, so the form
    ''' closes whichever answer is given.
    ''' </summary>
    Private Sub BASIC_TRIODION_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No closes the form and drops every change not yet saved with the Save button.
        If (MsgBox("DO YOU WANT TO SAVE?", vbYesNo, "W A R N I N G") = vbYes) Then
            ' PerformClick runs the same Save handler, so closing and the toolbar button save in
            ' the same order.
            TriodionBindingNavigatorSaveItem.PerformClick()
        End If
    End Sub
End Class

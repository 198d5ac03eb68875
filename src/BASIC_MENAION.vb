Public Class BASIC_MENAION

    ''' <summary>
    ''' The index is 1-based and Position is zero-based, so CalendarIndex - 1 assumes the Menaion
    ''' rows are loaded in index order with no gaps. Menaion is filled last, so the grid's first
    ''' SelectionChanged filters tables that already hold their rows.
    ''' </summary>
    Private Sub BASIC_MENAION_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.DetailedMenaionTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedMenaion)
            Me.MvReadingsTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.mvReadings)
            Me.WorkMenaionTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.WorkMenaion)
            Me.MenaionTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.Menaion)
        Catch ex As Exception
            ' After a failed fill the form still opens, and any tables after the failing one stay
            ' empty.
            MessageBox.Show(ex.Message)
        End Try

        'Set Positions to respective DataTables from CYBER TYPIKON Form 
        MenaionBindingSource.Position = HEAD_FORM.CalendarIndex - 1
        Timer1.Start()

    End Sub

    ''' <summary>
    ''' TextBox1 holds the M-Index of the current row, and the other three tables are matched on
    ''' that same number. Val makes an empty box 0, which matches no row.
    ''' </summary>
    Private Sub MenaionDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles MenaionDataGridView.SelectionChanged
        'The below codes i use to filter-Navigate to a data of the Menaion DataTable based on the TextBox1 content
        'which actually represents the Menaion Index parameter
        'in my UI the user must navigate Upper- in the day- within the Menaion DataTable 
        'while at the same time he is able to Read and Navigate within his mouse scroll,
        'concequently BindingNavigator slides to the Equal or Almost Equal Index 
        'within the other DataTable if existing instream has it an analouge Index- Record or not
        'as you may see i do use those ONLY FOR NAVIGATION ABOVE THE USER THROUGHT THE DATA
        'AND NOT FOR ANY Block of Calendar Records
        
        MvReadingsBindingSource.Filter = "[mvIndex] = " & Val(TextBox1.Text)
        WorkMenaionBindingSource.Filter = "[Id] = " & Val(TextBox1.Text)
        DetailedMenaionBindingSource.Filter = "[dM-Index] = " & Val(TextBox1.Text)

    End Sub

    'Calls out the Detailed Calendar Window Form and sends the TextBox TEXT
    '         as MODIFIER for various Line of Worship inquiry

    Private Sub DM_AntiphonsTextBox_click(sender As Object, e As EventArgs) Handles DM_AntiphonsTextBox.Click
        ' Disposing the default instance makes the next click open a new DETAILED_FIELD with fresh
        ' state. Every handler below follows this same pattern.
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_AntiphonsTextBox.Text
        DETAILED_FIELD.ShowDialog(DM_AntiphonsTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DM_IsozikonTextBox_click(sender As Object, e As EventArgs) Handles DM_IsozikonTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_IsozikonTextBox.Text
        DETAILED_FIELD.ShowDialog(DM_IsozikonTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DM_Troparion1TextBox_click(sender As Object, e As EventArgs) Handles DM_Troparion1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_Troparion1TextBox.Text
        DETAILED_FIELD.ShowDialog(DM_Troparion1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DM_Troparion2TextBox_click(sender As Object, e As EventArgs) Handles DM_Troparion2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_Troparion2TextBox.Text
        DETAILED_FIELD.ShowDialog(DM_Troparion2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DM_Troparion3TextBox_click(sender As Object, e As EventArgs) Handles DM_Troparion3TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_Troparion3TextBox.Text
        DETAILED_FIELD.ShowDialog(DM_Troparion3TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DM_Kondakion1TextBox_click(sender As Object, e As EventArgs) Handles DM_Kondakion1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_Kondakion1TextBox.Text
        DETAILED_FIELD.ShowDialog(DM_Kondakion1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DM_Kondakion2TextBox_click(sender As Object, e As EventArgs) Handles DM_Kondakion2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_Kondakion2TextBox.Text
        DETAILED_FIELD.ShowDialog(DM_Kondakion2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DM_TrisagionTextBox_click(sender As Object, e As EventArgs) Handles DM_TrisagionTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_TrisagionTextBox.Text
        DETAILED_FIELD.ShowDialog(DM_TrisagionTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DM_Liturgy_EpistleTextBox_click(sender As Object, e As EventArgs) Handles DM_Liturgy_EpistleTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_Liturgy_EpistleTextBox.Text
        DETAILED_FIELD.ShowDialog(DM_Liturgy_EpistleTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DM_Liturgy_GospelTextBox_click(sender As Object, e As EventArgs) Handles DM_Liturgy_GospelTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_Liturgy_GospelTextBox.Text
        DETAILED_FIELD.ShowDialog(DM_Liturgy_GospelTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DM_HirmosTextBox_click(sender As Object, e As EventArgs) Handles DM_HirmosTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_HirmosTextBox.Text
        DETAILED_FIELD.ShowDialog(DM_HirmosTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DM_KinonikonTextBox_click(sender As Object, e As EventArgs) Handles DM_KinonikonTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_KinonikonTextBox.Text
        DETAILED_FIELD.ShowDialog(DM_KinonikonTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DM_ApolysisTextBox_click(sender As Object, e As EventArgs) Handles DM_ApolysisTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_ApolysisTextBox.Text
        DETAILED_FIELD.ShowDialog(DM_ApolysisTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub DM_Field1TextBox_click(sender As Object, e As EventArgs) Handles DM_Field1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_Field1TextBox.Text
        DETAILED_FIELD.ShowDialog(DM_Field1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DM_Field2TextBox_click(sender As Object, e As EventArgs) Handles DM_Field2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_Field2TextBox.Text
        DETAILED_FIELD.ShowDialog(DM_Field2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DM_Field3TextBox_click(sender As Object, e As EventArgs) Handles DM_Field3TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DM_Field3TextBox.Text
        DETAILED_FIELD.ShowDialog(DM_Field3TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    ''' <summary>
    ''' The date is refreshed on every tick, so it follows both the current record and the year
    ''' picked on HEAD_FORM. The index counts days of a leap year from 1 to 366.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Dim Year_ As Integer = HEAD_FORM.DatePicker.Value.Year
        Dim calculateFromDate1 As DateTime = New DateTime(Year_, 1, 1)
        Dim calcIndex As Integer

        'check if it's leap year or not
        'in order to display the date of the record in the selected year

        If ((Not DateTime.IsLeapYear(Year_)) And (Val(DM_IndexTextBox.Text)) > 59.0#) Then
            ' In a common year, indexes after 59 shift back one day because there is no Feb 29.
            ' Index 61 gives calcIndex 60, and Jan 1 plus 59 days is Mar 1.
            calcIndex = CInt(Val(DM_IndexTextBox.Text) - 1)
        Else
            ' An empty or non-numeric index reads as 0 through Val. That gives calcIndex 0, which
            ' shows Dec 31 of the previous year.
            calcIndex = CInt(Val(DM_IndexTextBox.Text))
        End If

        'Index 59 is FEB 28, Index 60 is FEB 29
        calculateFromDate1 = (calculateFromDate1.AddDays(calcIndex - 1))


        ' Index 60 has no date in a common year, so the box is left blank.
        If ((Not DateTime.IsLeapYear(Year_)) And (Val(DM_IndexTextBox.Text) = 60.0#)) Then

            'codes just a blank presentation
            DateOfMenaion.Text = ""

        Else

            'codes apply last above adjusted formated RECORD DATE
            DateOfMenaion.Text = calculateFromDate1.ToShortDateString

        End If

    End Sub


    Private Sub MenaionBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MenaionBindingNavigatorSaveItem.Click
        ' Validate commits the focused control. EndEdit then pushes pending edits on all four
        ' sources before any Update runs.
        Me.Validate()

        Me.WorkMenaionBindingSource.EndEdit()
        Me.MvReadingsBindingSource.EndEdit()
        Me.MenaionBindingSource.EndEdit()
        Me.DetailedMenaionBindingSource.EndEdit()

        ' The four tables are written in one transaction: when one fails, none is written, its
        ' message is shown and the edits stay on the form to be saved again.
        Try
            Using Save As New Transactions.TransactionScope()
                Me.DetailedMenaionTableAdapter.Update(Me.Typiconc_QualeNorDataSet.DetailedMenaion)
                Me.MvReadingsTableAdapter.Update(Me.Typiconc_QualeNorDataSet.mvReadings)
                Me.WorkMenaionTableAdapter.Update(Me.Typiconc_QualeNorDataSet.WorkMenaion)
                Me.MenaionTableAdapter.Update(Me.Typiconc_QualeNorDataSet.Menaion)
                Save.Complete()
            End Using
            Me.Typiconc_QualeNorDataSet.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BASIC_MENAION_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If MsgBox("DO YOU WANT TO SAVE?", MsgBoxStyle.YesNo, "W A R N I N G") = MsgBoxResult.Yes Then

            ' PerformClick runs the save handler before closing goes on. Answering No discards
            ' unsaved edits, and closing is never cancelled.
            MenaionBindingNavigatorSaveItem.PerformClick()

        End If

        ' The timer is stopped after the save so it does not tick while the form closes.
        Timer1.Stop()
        Timer1.Dispose()
    End Sub
End Class

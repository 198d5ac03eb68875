''' <summary>
''' Edits the Daily table with its DetailedDaily rows, plus the OCTOECHOS and Eothena tables,
''' through bound text boxes on one form. Load fills all four tables and moves three binding sources
''' to rows chosen from values held on HEAD_FORM. The Daily position then drives the DetailedDaily
''' filter through D_IndexTextBox, and a timer keeps DateTextBox showing the weekday for the current
''' Daily row. Clicking a long text box copies its text into DETAILED_FIELD and shows that form
''' modally. Each table group has its own save button, and closing the form can run all three saves
''' in turn.
''' </summary>
Public Class BASIC_SHORT_CYCLES
    Private Sub BASIC_SHORT_CYCLES_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' All four fills share one Try, in this order, so a failure in any fill shows its
            ' message and skips the fills after it; the positions below are still set.
            Me.DetailedDailyTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedDaily)
            Me.DailyTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.Daily)
            Me.EothenaTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.Eothena)
            Me.OCTOECHOSTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.OCTOECHOS)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        ' Positions are zero-based rows of each filled table. DayofWeekIndex is used as it is,
        ' while the tone and Eothina values count from 1, so tone 1 selects row 0. Moving
        ' DailyBindingSource also changes D_IndexTextBox, which refilters DetailedDaily.
        DailyBindingSource.Position = HEAD_FORM.DayofWeekIndex
        ' Val reads leading digits and gives 0 for empty text, so an empty tone asks for position
        ' -1.
        OCTOECHOSBindingSource.Position = (Val(HEAD_FORM.Calculated_Tone.Text) - 1)
        EothenaBindingSource.Position = (HEAD_FORM.Eothina - 1)

        ' The timer starts only after the positions are set, so the first tick already sees the
        ' chosen Daily row; FormClosing stops and disposes it.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' The text is converted to an Integer implicitly, so non-numeric D-Index text throws inside
    ''' the tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' WeekdayName takes 1 to 7 and, with the default first day, 1 gives Sunday. D-Index must
        ' stay in that range while the timer runs; an empty D-Index (no Daily row) names no day.
        If D_IndexTextBox.Text <> "" Then DateTextBox.Text = WeekdayName(D_IndexTextBox.Text)
    End Sub

    ''' <summary>
    ''' Each text box click handler below does the same three steps: copy the box text into
    ''' DETAILED_FIELD.MODIFIERtxtbx, show DETAILED_FIELD modally with the box as owner, then
    ''' dispose it. ShowDialog does not dispose a form on close, and disposing the default instance
    ''' makes the next reference create a new form, so each click opens a fresh dialog.
    ''' </summary>
    Private Sub DD_Antiphons_PrayerTextBox_Click(sender As Object, e As EventArgs) Handles DD_Antiphons_PrayerTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_Antiphons_PrayerTextBox.Text
        ' This call blocks until the dialog closes, so Dispose runs only after the user is done
        ' with it.
        DETAILED_FIELD.ShowDialog(DD_Antiphons_PrayerTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_AntiphonsTextBox_Click(sender As Object, e As EventArgs) Handles DD_AntiphonsTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_AntiphonsTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_AntiphonsTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_IsozikonTextBox_Click(sender As Object, e As EventArgs) Handles DD_IsozikonTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_IsozikonTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_IsozikonTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_Troparion1TextBox_Click(sender As Object, e As EventArgs) Handles DD_Troparion1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_Troparion1TextBox.Text
        DETAILED_FIELD.ShowDialog(DD_Troparion1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_Troparion2TextBox_Click(sender As Object, e As EventArgs) Handles DD_Troparion2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_Troparion2TextBox.Text
        DETAILED_FIELD.ShowDialog(DD_Troparion2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_TheotokionTextBox_Click(sender As Object, e As EventArgs) Handles DD_TheotokionTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_TheotokionTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_TheotokionTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_Kondakion1TextBox_Click(sender As Object, e As EventArgs) Handles DD_Kondakion1TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_Kondakion1TextBox.Text
        DETAILED_FIELD.ShowDialog(DD_Kondakion1TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_Kondakion2TextBox_Click(sender As Object, e As EventArgs) Handles DD_Kondakion2TextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_Kondakion2TextBox.Text
        DETAILED_FIELD.ShowDialog(DD_Kondakion2TextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_TrisagionTextBox_Click(sender As Object, e As EventArgs) Handles DD_TrisagionTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_TrisagionTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_TrisagionTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_ProkimenonTextBox_Click(sender As Object, e As EventArgs) Handles DD_ProkimenonTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_ProkimenonTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_ProkimenonTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_Liturgy_EpistleTextBox_Click(sender As Object, e As EventArgs) Handles DD_Liturgy_EpistleTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_Liturgy_EpistleTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_Liturgy_EpistleTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_AlleluiaTextBox_Click(sender As Object, e As EventArgs) Handles DD_AlleluiaTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_AlleluiaTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_AlleluiaTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_Liturgy_GospelTextBox_Click(sender As Object, e As EventArgs) Handles DD_Liturgy_GospelTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_Liturgy_GospelTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_Liturgy_GospelTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_HirmosTextBox_Click(sender As Object, e As EventArgs) Handles DD_HirmosTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_HirmosTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_HirmosTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_KinonikonTextBox_Click(sender As Object, e As EventArgs) Handles DD_KinonikonTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_KinonikonTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_KinonikonTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_Post_CommunionTextBox_Click(sender As Object, e As EventArgs) Handles DD_Post_CommunionTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_Post_CommunionTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_Post_CommunionTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub DD_ApolysisTextBox_Click(sender As Object, e As EventArgs) Handles DD_ApolysisTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = DD_ApolysisTextBox.Text
        DETAILED_FIELD.ShowDialog(DD_ApolysisTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    ''' <summary>
    ''' The OCTOECHOS and Eothena boxes use the same pattern as the Daily ones.
    ''' </summary>
    Private Sub OCTO_TroparionTextTextBox_Click(sender As Object, e As EventArgs) Handles OCTO_TroparionTextTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = OCTO_TroparionTextTextBox.Text
        DETAILED_FIELD.ShowDialog(OCTO_TroparionTextTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub OCTO_AntiphonsTEXTTextBox_Click(sender As Object, e As EventArgs) Handles OCTO_AntiphonsTEXTTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = OCTO_AntiphonsTEXTTextBox.Text
        DETAILED_FIELD.ShowDialog(OCTO_AntiphonsTEXTTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub OCTO_AntiphonsPRAYERTextBox_Click(sender As Object, e As EventArgs) Handles OCTO_AntiphonsPRAYERTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = OCTO_AntiphonsPRAYERTextBox.Text
        DETAILED_FIELD.ShowDialog(OCTO_AntiphonsPRAYERTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub EO_Orthros_Gospel_TextTextBox_Click(sender As Object, e As EventArgs) Handles EO_Orthros_Gospel_TextTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = EO_Orthros_Gospel_TextTextBox.Text
        DETAILED_FIELD.ShowDialog(EO_Orthros_Gospel_TextTextBox)
        DETAILED_FIELD.Dispose()
    End Sub

    Private Sub D_IndexTextBox_TextChanged(sender As Object, e As EventArgs) Handles D_IndexTextBox.TextChanged
        ' Daily shows D-Index one higher than the matching DetailedDaily dD-Index, so D-Index 3
        ' shows the detailed row with dD-Index 2. This runs whenever binding changes the Daily
        ' record; Val makes an empty D-Index 0, so the filter then matches no row.
        DetailedDailyBindingSource.Filter = ("[dD-Index] = " & (Val(D_IndexTextBox.Text) - 1))
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's value to its binding, EndEdit pushes the current
    ''' row's pending edits into the table, and Update writes added, changed and deleted rows.
    ''' Skipping either of the first two steps leaves the last edit unsaved.
    ''' </summary>
    Private Sub OCTOECHOSSave_Click(sender As Object, e As EventArgs) Handles OCTOECHOSSave.Click
        Me.Validate()
        Me.OCTOECHOSBindingSource.EndEdit()
        Me.OCTOECHOSTableAdapter.Update(Me.Typiconc_QualeNorDataSet.OCTOECHOS)
    End Sub

    Private Sub SaveDAILY_Click(sender As Object, e As EventArgs) Handles SaveDAILY.Click
        Me.Validate()
        ' Both Daily sources are committed before either table is written, and DetailedDaily is
        ' written first, in one transaction with Daily: when one fails, neither is written.
        Me.DetailedDailyBindingSource.EndEdit()
        Me.DailyBindingSource.EndEdit()
        Try
            ' Both updates enlist in the ambient transaction. Leaving the Using block without
            ' Complete rolls them back, and the exception then reaches the Catch.
            Using Save As New Transactions.TransactionScope()
                Me.DetailedDailyTableAdapter.Update(Me.Typiconc_QualeNorDataSet.DetailedDaily)
                Me.DailyTableAdapter.Update(Me.Typiconc_QualeNorDataSet.Daily)
                Save.Complete()
            End Using
            ' These lines run only after the scope has committed. Marking the rows unchanged keeps
            ' the next save from sending them again.
            Me.Typiconc_QualeNorDataSet.DetailedDaily.AcceptChanges()
            Me.Typiconc_QualeNorDataSet.Daily.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same three steps as OCTOECHOSSave and has no Try, so an Update
    ''' error is not caught here.
    ''' </summary>
    Private Sub SaveEOTHENA_Click(sender As Object, e As EventArgs) Handles SaveEOTHENA.Click
        Me.Validate()
        Me.EothenaBindingSource.EndEdit()
        Me.EothenaTableAdapter.Update(Me.Typiconc_QualeNorDataSet.Eothena)
    End Sub

    Private Sub BASIC_SHORT_CYCLES_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Yes runs the three save handlers through their buttons in this order, each as its own
        ' save; No saves nothing. Either way the close goes on, since e.Cancel is never set.
        If MsgBox("DO YOU WANT TO SAVE?", vbYesNo, "W A R N I N G") = vbYes Then
            OCTOECHOSSave.PerformClick()
            SaveDAILY.PerformClick()
            SaveEOTHENA.PerformClick()
        End If
        ' The timer is stopped before the form goes, so Tick no longer touches its text boxes.
        Timer1.Stop()
        Timer1.Dispose()
    End Sub
End Class

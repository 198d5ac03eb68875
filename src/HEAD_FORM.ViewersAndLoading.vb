' Exports a year of calendar entries to an XML file, checks whether a chosen Triodion entry falls
' on the picked day, loads the form's DataSet tables on background workers, and fills rich-text
' viewers with headed sections. The export walks DatePicker through every day of the picked year
' and writes one RECORD per day from the form's text boxes. Each background worker fills one table
' of Typiconc_QualeNorDataSet, and its completion handler lowers the shared BackgroundDone counter
' and disposes that worker. The viewer handlers pass a heading box and a body box to
' LineEntryViewer: the first call for a viewer clears it and later calls append below it.
Imports System.IO
Imports System.IO.File
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Partial Public Class HEAD_FORM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one RECORD element per day of the year shown in DatePicker, taking each field's text
    ''' from the form's controls. It moves DatePicker.Value through the year and then puts back the
    ''' year's original date.
    ''' </summary>
    Private Sub MakeXMLBtn_Click(sender As Object, e As EventArgs) Handles MakeXMLBtn.Click

        ' If the folder dialog is cancelled, no file is created and the picker is left as it was.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim settings As New System.Xml.XmlWriterSettings()
            settings.Indent = True
            ' The file goes straight into the chosen folder, named after the picker's year, so for
            ' year N it is CalendarXMLN.xml, and an existing file with that name is overwritten.
            ' Indent puts each element on its own line.
            Dim writer As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(FolderBrowserDialog1.SelectedPath & "\CalendarXML" & DatePicker.Value.Year & ".xml", settings)
            Dim Till_DateTime As DateTime = CDate(DatePicker.Text)
            ' Builds the first of January of the same year so the export always covers the whole
            ' year, whatever day was picked.
            Dim Start_DateTime As DateTime = CDate("1/1/" & Till_DateTime.Year)
            ProgressBar.Show()
            ProgressBar.Maximum = 366
            ' Moving the picker to the start day comes before the first RECORD, so the boxes it
            ' reads belong to the first of January rather than to the day that was picked.
            DatePicker.Value = Start_DateTime

            ' Should a write fail, Finally still closes the file and hides the progress bar.
            Try
            With writer    'starts the process of creating file.

                .WriteStartDocument()
                .WriteStartElement("PrineTec")
                ' Worked count: starting on the first of January, the loop adds a day after each
                ' RECORD and stops once the year rolls over, so a leap year gives 366 records and
                ' any other year gives 365.
                Do    '           LOOPS THROUGH EACH DAY OF THE YEAR.


                    .WriteStartElement("RECORD")

                    .WriteStartElement("Date")
                    ' ToShortDateString follows the current culture, so the Date text in the file
                    ' depends on the machine's regional settings.
                    .WriteString(Start_DateTime.ToShortDateString())
                    .WriteEndElement()

                    .WriteStartElement("TYPICON")
                    ' Every field below is read from a control's Text at the moment of writing,
                    ' not from a table row, so a RECORD holds whatever the boxes show for the
                    ' current picker date.
                    .WriteString(Liturgy_Face.Text.Trim)
                    .WriteEndElement()

                    .WriteStartElement("FEAST")
                    .WriteString(M_FeastTextBox.Text.Trim)
                    .WriteEndElement()

                    .WriteStartElement("MIDDLE-BOX")
                    .WriteString(CalendarMiddleBox.Text.Trim)
                    .WriteEndElement()

                    .WriteStartElement("BOTTOM-BOX")
                    .WriteString(CalendarBottomBox.Text.Trim)
                    .WriteEndElement()


                    .WriteStartElement("TONE")
                    .WriteString(CalendarToneBox.Text.Trim)
                    .WriteEndElement()   ' end of ELEMENT group

                    .WriteStartElement("ORTHROS")
                    .WriteString(CalendarOrthrosBox.Text.Trim)
                    .WriteEndElement()   ' end of ELEMENT group

                    .WriteStartElement("EPISTLE")
                    .WriteString(CalendarEpistleBox.Text.Trim)
                    .WriteEndElement()   ' end of ELEMENT group

                    .WriteStartElement("GOSPEL")
                    .WriteString(CalendarGospelBox.Text.Trim)
                    .WriteEndElement()


                    .WriteEndElement()                '    end of RECORD


                    ' The following line increases the date by one day
                    Start_DateTime = DateAdd("d", 1, Start_DateTime)
                    ' Assigning a new date raises the picker's ValueChanged event. The next RECORD
                    ' reads the boxes as they stand after that.
                    DatePicker.Value = Start_DateTime

                    ' On the final pass the date has already moved into the next year, so
                    ' DayOfYear is 1 just before the loop ends.
                    ProgressBar.Value = Start_DateTime.DayOfYear


                Loop Until Start_DateTime.Year > Till_DateTime.Year
                ' Puts back the originally picked date so the form shows that day again after the
                ' export.
                DatePicker.Value = Till_DateTime
                .WriteEndElement()
                .Flush()
                ' The writer is closed here once the root element ends and the buffer is flushed.
                ' The Finally block below handles the path where a write throws.
                .Close()

            End With
            Finally
                writer.Close()
                ProgressBar.Hide()
            End Try
            MsgBox(FolderBrowserDialog1.SelectedPath & "\CalendarXML" & DatePicker.Value.Year & ".xml has been created.")

        End If

    End Sub


    ''' <summary>
    ''' Checks whether the chosen Triodion entry coincides with the current calendar day. If it
    ''' does, the LIST_TRIODION dialog opens and the picker date is then refreshed.
    ''' </summary>
    Private Sub FIND_OCCURENCES_Click(sender As Object, e As EventArgs) Handles FIND_OCCURENCES.Click
        'MAINLY used for those who are not sure when a particular Triodion Feast occurs.
        'This routine finds which date certain Triodion Feasts occur.
        If TRIODIONFeastComboBox.SelectedValue < 1 Or TRIODIONFeastComboBox.SelectedValue > 350 Then
            ' A selected value outside 1 to 350, for example 0 when nothing valid is chosen, is
            ' replaced by the index currently shown in CheckerBoard_TriodionIndex.
            TRIODIONFeastComboBox.SelectedValue = CheckerBoard_TriodionIndex.Text
        End If


        ' When no match exists, FIND_IF_IT_HAPPENS has already shown its message, so the dialog is
        ' skipped.
        If FIND_IF_IT_HAPPENS() = False Then
            Exit Sub
        End If

        LIST_TRIODION.ShowDialog()
        ' From here on, any runtime error in the date refresh is ignored and the next statement
        ' runs.
        On Error Resume Next
        Dim SaveMyDate As DateTime = DatePicker.Value


        ' Moving the date one day ahead and then back changes the picker's value twice, so
        ' ValueChanged is raised again and ends on the saved date, with the displayed day
        ' unchanged.
        DatePicker.Value = DateAdd(DateInterval.Day, 1.0, DatePicker.Value)
        DatePicker.Value = SaveMyDate
    End Sub

    ''' <summary>
    ''' Returns True only when the CheckerBoard binding, filtered to the current CalendarIndex and
    ''' the chosen Triodion value, shows a row with a positive Id and a non-blank Menaion index.
    ''' Otherwise it tells the user and returns False.
    ''' </summary>
    Function FIND_IF_IT_HAPPENS() As Boolean
        Dim FOUNDITIT = False

        ' The values are joined in without quotes. For example, CalendarIndex 45 and Triodion
        ' value 12 give the filter [cbMenaionQ] = 45 And [cbTriodionQ] = 12.
        CheckerBoardBindingSource.Filter = "[cbMenaionQ] = " & CalendarIndex & " And [cbTriodionQ] = " & TRIODIONFeastComboBox.SelectedValue


        ' The test reads the bound text boxes after the filter is set. Val turns blank or
        ' non-numeric text into 0, so an empty Id box counts as no match.
        If Val(CheckerBoard_Id.Text) > 0 And CheckerBoard_MenaionIndex.Text.Trim.Length > 0 Then
            FOUNDITIT = True
        Else
            ' The message names the entry, then the abbreviated month name from MonthName, a
            ' hyphen and the day number of the picked date.
            MsgBox(TRIODIONFeastComboBox.Text & vbNewLine & "D O E S     N O T     O C C U R      O N     " & MonthName(DatePicker.Value.Month, True) & "-" & DatePicker.Value.Day)
        End If
        Return FOUNDITIT
    End Function

    Private Sub TRIODIONFeastComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TRIODIONFeastComboBox.SelectedIndexChanged

        If TRIODIONFeastComboBox.SelectedValue > 0 And TRIODIONFeastComboBox.SelectedValue < 351 Then
            TriodionBindingSource.Filter = "[T-Index] = " & TRIODIONFeastComboBox.SelectedValue

        End If

    End Sub

    Private Sub DialedCoordinator_TextChanged(sender As Object, e As EventArgs) Handles DialedCoordinator.TextChanged
        TriodionBindingSource.Filter = "[T-Index] = '" & Val(DialedCoordinator.Text) & "'"
    End Sub

    Private Sub USERSLOG_Click(sender As Object, e As EventArgs) Handles USERSLOG.Click
        ' Disposing the VB default instance after the modal dialog closes means the next use of
        ' USERS_LOG creates a fresh form.
        USERS_LOG.ShowDialog()
        USERS_LOG.Dispose()
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        ' Each DoWork handler runs one TableAdapter.Fill on a worker thread, loading a single
        ' table of the shared DataSet. The handlers below follow the same pattern, one table per
        ' worker.
        Me.TRISAGIONtextTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.TRISAGIONtext)
    End Sub

    Private Sub BackgroundWorker3_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        Me.SpecialSunTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.SpecialSun)
    End Sub

    Private Sub BackgroundWorker4_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker4.DoWork
        Me.SpecialSaturdayTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.SpecialSaturday)
    End Sub

    Private Sub BackgroundWorker5_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker5.DoWork
        Me.DailyTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.Daily)
    End Sub

    Private Sub BackgroundWorker6_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker6.DoWork
        Me.EothenaTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.Eothena)
    End Sub

    Private Sub BackgroundWorker7_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker7.DoWork
        Me.OCTOECHOSTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.OCTOECHOS)
    End Sub


    Private Sub BackgroundWorker9_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker9.DoWork
        Me.AfterCrossTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.AfterCross)
    End Sub

    Private Sub BackgroundWorker16_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker16.DoWork
        Me.DetailedDailyTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedDaily)
    End Sub

    Private Sub BackgroundWorker17_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker17.DoWork
        Me.SStReadingsTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.SStReadings)
    End Sub

    Private Sub BackgroundWorker18_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker18.DoWork
        Me.DetailedSSatTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedSSat)
    End Sub

    Private Sub BackgroundWorker19_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker19.DoWork
        Me.SSnReadingsTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.SSnReadings)
    End Sub

    Private Sub BackgroundWorker20_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker20.DoWork
        Me.DetailedSSunTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedSSun)
    End Sub

    Private Sub BackgroundWorker11_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker11.DoWork
        Me.MvReadingsTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.mvReadings)
    End Sub

    Private Sub BackgroundWorker12_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker12.DoWork
        Me.DetailedMenaionTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedMenaion)
    End Sub

    Private Sub BackgroundWorker13_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker13.DoWork
        Me.WorkMenaionTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.WorkMenaion)
    End Sub

    Private Sub BackgroundWorker14_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker14.DoWork
        Me.TvReadingsTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.tvReadings)
    End Sub

    Private Sub BackgroundWorker15_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker15.DoWork
        Me.DetailedTriodionTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedTriodion)
    End Sub


    Private Sub SimilarCodeTank_BackgroundWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles SimilarCodeTank_BackgroundWorker.DoWork
        Me.SimilarCodeTankTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.SimilarCodeTank)
    End Sub

    Private Sub CheckerBoard_BackgroundWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles CheckerBoard_BackgroundWorker.DoWork
        Me.CheckerBoardTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.CheckerBoard)
    End Sub

    Private Sub Menaion_BackgroundWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Menaion_BackgroundWorker.DoWork
        'Table that stores the MENAION calendar and its data
        Me.MenaionTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.Menaion)
    End Sub

    Private Sub Triodion_BackgroundWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Triodion_BackgroundWorker.DoWork
        Me.TriodionTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.Triodion)
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Me.CalculatedTableTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.CalculatedTable)
    End Sub

    'close off background worker threads
    Private Sub BackgroundWorker20_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker20.RunWorkerCompleted
        ' Every completion handler lowers BackgroundDone by one and disposes its own worker, so
        ' the counter falls by the number of workers that finish. A Fill that throws still reaches
        ' its handler, with the exception in e.Error, and still lowers the count.
        BackgroundDone -= 1
        BackgroundWorker20.Dispose()
    End Sub

    Private Sub BackgroundWorker19_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker19.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker19.Dispose()
    End Sub

    Private Sub BackgroundWorker18_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker18.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker18.Dispose()
    End Sub

    Private Sub BackgroundWorker17_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker17.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker17.Dispose()
    End Sub

    Private Sub BackgroundWorker16_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker16.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker16.Dispose()
    End Sub

    Private Sub BackgroundWorker15_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker15.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker15.Dispose()
    End Sub

    Private Sub BackgroundWorker14_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker14.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker14.Dispose()
    End Sub

    Private Sub BackgroundWorker13_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker13.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker13.Dispose()
    End Sub

    Private Sub BackgroundWorker12_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker12.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker12.Dispose()
    End Sub

    Private Sub BackgroundWorker11_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker11.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker11.Dispose()
    End Sub

    Private Sub BackgroundWorker9_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker9.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker9.Dispose()
    End Sub

    Private Sub BackgroundWorker7_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker7.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker7.Dispose()
    End Sub

    Private Sub BackgroundWorker6_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker6.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker6.Dispose()
    End Sub

    Private Sub BackgroundWorker5_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker5.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker5.Dispose()
    End Sub

    Private Sub BackgroundWorker4_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker4.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker4.Dispose()
    End Sub

    Private Sub BackgroundWorker3_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker3.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker3.Dispose()
    End Sub

    Private Sub SimilarCodeTank_BackgroundWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SimilarCodeTank_BackgroundWorker.RunWorkerCompleted
        BackgroundDone -= 1
        SimilarCodeTank_BackgroundWorker.Dispose()
    End Sub

    Private Sub CheckerBoard_BackgroundWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CheckerBoard_BackgroundWorker.RunWorkerCompleted
        BackgroundDone -= 1
        CheckerBoard_BackgroundWorker.Dispose()
    End Sub

    Private Sub Menaion_BackgroundWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Menaion_BackgroundWorker.RunWorkerCompleted
        BackgroundDone -= 1
        Menaion_BackgroundWorker.Dispose()
    End Sub

    Private Sub Triodion_BackgroundWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Triodion_BackgroundWorker.RunWorkerCompleted
        BackgroundDone -= 1
        Triodion_BackgroundWorker.Dispose()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker1.Dispose()
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        BackgroundDone -= 1
        BackgroundWorker2.Dispose()
    End Sub

    ''' <summary>
    ''' Writes a heading and a body into a RichTextBox. When ADDing is False the box is cleared
    ''' first. When ADDing is True a line break is appended so the new section starts below the
    ''' earlier text.
    ''' </summary>
    Private Sub LineEntryViewer(ScreenToUse As RichTextBox, Title As String, Body As String, ADDing As Boolean)
        If ADDing = False Then
            ScreenToUse.Clear()
        Else
            ' This line break is added even when the section below is skipped, so appending a pair
            ' with a blank heading or body leaves an empty line.
            ScreenToUse.AppendText(vbNewLine)
        End If
        If Body.Trim.Length > 0 And Title.Trim.Length > 0 Then
            With ScreenToUse
                ' The colour is set before each AppendText, so the heading is written in blue
                ' capitals and the body that follows in black.
                .SelectionColor = Color.Blue
                ScreenAlign(ScreenToUse, "left")
                .AppendText(vbNewLine & Title.Trim.ToUpper)
                .SelectionColor = Color.Black
                ScreenAlign(ScreenToUse, "Left")
                .AppendText(vbNewLine & Body.Trim())
            End With
        End If
    End Sub

    '==============READINGS=========================
    Private Sub M_Orthros_GospelTextBox_Click(sender As Object, e As EventArgs) Handles M_Orthros_GospelTextBox.Click
        ' Each reading handler passes the clicked box's text as the heading and the matching
        ' detail box as the body. It replaces whatever ReadingViewer held before.
        LineEntryViewer(ReadingViewer, M_Orthros_GospelTextBox.Text.Trim, DM_Field1TextBox.Text.Trim, False)
    End Sub

    Private Sub M_Liturgy_EpistleTextBox_click(sender As Object, e As EventArgs) Handles M_Liturgy_EpistleTextBox.Click
        LineEntryViewer(ReadingViewer, M_Liturgy_EpistleTextBox.Text.Trim, DM_Liturgy_EpistleTextBox.Text.Trim, False)
    End Sub

    Private Sub M_Liturgy_GospelTextBox_click(sender As Object, e As EventArgs) Handles M_Liturgy_GospelTextBox.Click
        LineEntryViewer(ReadingViewer, M_Liturgy_GospelTextBox.Text.Trim, DM_Liturgy_GospelTextBox.Text.Trim, False)
    End Sub

    Private Sub T_Orthros_GospelTextBox_click(sender As Object, e As EventArgs) Handles T_Orthros_GospelTextBox.Click
        LineEntryViewer(ReadingViewer, T_Orthros_GospelTextBox.Text.Trim, Dt_Field1TextBox.Text.Trim, False)
    End Sub

    Private Sub T_Liturgy_EpistleTextBox_Click(sender As Object, e As EventArgs) Handles T_Liturgy_EpistleTextBox.Click
        LineEntryViewer(ReadingViewer, T_Liturgy_EpistleTextBox.Text.Trim, Dt_Liturgy_EpistleTextBox.Text.Trim, False)
    End Sub

    Private Sub T_Liturgy_GospelTextBox_Click(sender As Object, e As EventArgs) Handles T_Liturgy_GospelTextBox.Click
        LineEntryViewer(ReadingViewer, T_Liturgy_GospelTextBox.Text.Trim, Dt_Liturgy_GospelTextBox.Text.Trim, False)
    End Sub

    Private Sub AC_Liturgy_GospelTextBox_Click(sender As Object, e As EventArgs) Handles AC_Liturgy_GospelTextBox.Click
        LineEntryViewer(ReadingViewer, AC_Liturgy_GospelTextBox.Text.Trim, AC_Gospel_TextTextBox.Text.Trim, False)
    End Sub

    Private Sub SSUN_Liturgy_EpistleTextBox_Click(sender As Object, e As EventArgs) Handles SSUN_Liturgy_EpistleTextBox.Click
        ' This reading is shown only when the picked date is a Sunday. On other days the click
        ' does nothing and ReadingViewer keeps its previous text.
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            LineEntryViewer(ReadingViewer, SSUN_Liturgy_EpistleTextBox.Text.Trim, DSS_Liturgy_EpistleTextBox.Text.Trim, False)
        End If
    End Sub

    Private Sub SSUN_Liturgy_GospelTextBox_Click(sender As Object, e As EventArgs) Handles SSUN_Liturgy_GospelTextBox.Click
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            LineEntryViewer(ReadingViewer, SSUN_Liturgy_GospelTextBox.Text.Trim, DSS_Liturgy_GospelTextBox.Text.Trim, False)
        End If
    End Sub

    Private Sub SSAT_Liturgy_EpistleTextBox_Click(sender As Object, e As EventArgs) Handles SSAT_Liturgy_EpistleTextBox.Click
        ' Saturday-only counterpart of the Sunday handlers: on any other day the viewer is left
        ' unchanged.
        If DatePicker.Value.DayOfWeek = DayOfWeek.Saturday Then
            LineEntryViewer(ReadingViewer, SSAT_Liturgy_EpistleTextBox.Text.Trim, DSt_Liturgy_EpistleTextBox.Text.Trim, False)
        End If
    End Sub

    Private Sub SSAT_Liturgy_GospelTextBox_Click(sender As Object, e As EventArgs) Handles SSAT_Liturgy_GospelTextBox.Click
        If DatePicker.Value.DayOfWeek = DayOfWeek.Saturday Then
            LineEntryViewer(ReadingViewer, SSAT_Liturgy_GospelTextBox.Text.Trim, DSt_Liturgy_GospelTextBox.Text.Trim, False)
        End If
    End Sub

    Private Sub EO_Orthros_GospelTextBox_Click(sender As Object, e As EventArgs) Handles EO_Orthros_GospelTextBox.Click
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            LineEntryViewer(ReadingViewer, EO_Orthros_GospelTextBox.Text.Trim, EO_Orthros_Gospel_TextTextBox.Text.Trim, False)
        End If
    End Sub

    Private Sub D_Liturgy_EpistleTextBox_Click(sender As Object, e As EventArgs) Handles D_Liturgy_EpistleTextBox.Click
        LineEntryViewer(ReadingViewer, D_Liturgy_EpistleTextBox.Text.Trim, DD_Liturgy_EpistleTextBox.Text.Trim, False)
    End Sub

    Private Sub D_Liturgy_GospelTextBox_Click(sender As Object, e As EventArgs) Handles D_Liturgy_GospelTextBox.Click
        LineEntryViewer(ReadingViewer, D_Liturgy_GospelTextBox.Text.Trim, DD_Liturgy_GospelTextBox.Text.Trim, False)
    End Sub


    '==============TROPARIA=========================
    Private Sub TropariaMBtn_Click(sender As Object, e As EventArgs) Handles TropariaMBtn.Click
        ' The first call clears TropariaViewer and the following calls append, so the three
        ' troparia and the kondakion appear in this order. Any pair with a blank side adds only an
        ' empty line.
        LineEntryViewer(TropariaViewer, M_Troparion1TextBox.Text.Trim, DM_Troparion1TextBox.Text.Trim, False)
        LineEntryViewer(TropariaViewer, M_Troparion2TextBox.Text.Trim, DM_Troparion2TextBox.Text.Trim, True)
        LineEntryViewer(TropariaViewer, M_Troparion3TextBox.Text.Trim, DM_Troparion3TextBox.Text.Trim, True)
        LineEntryViewer(TropariaViewer, M_Kondakion1TextBox.Text.Trim, DM_Kondakion1TextBox.Text.Trim, True)
    End Sub

    Private Sub TropariaTBtn_Click(sender As Object, e As EventArgs) Handles TropariaTBtn.Click
        LineEntryViewer(TropariaViewer, T_Troparion1TextBox.Text.Trim, Dt_Troparion1TextBox.Text.Trim, False)
        LineEntryViewer(TropariaViewer, T_Troparion2TextBox.Text.Trim, Dt_Troparion2TextBox.Text.Trim, True)
        LineEntryViewer(TropariaViewer, T_Troparion3TextBox.Text.Trim, Dt_Troparion3TextBox.Text.Trim, True)
        LineEntryViewer(TropariaViewer, T_Kondakion1TextBox.Text.Trim, Dt_Kondakion1TextBox.Text.Trim, True)
    End Sub

    Private Sub TropariaSSBtn_Click(sender As Object, e As EventArgs) Handles TropariaSSBtn.Click
        ' The Sunday-only troparia handlers leave the viewer untouched on other weekdays.
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            LineEntryViewer(TropariaViewer, SSUN_Troparion1TextBox.Text.Trim, DSS_Troparion1TextBox.Text.Trim, False)
        End If
    End Sub

    Private Sub TropariaOCTOBtn_Click(sender As Object, e As EventArgs) Handles TropariaOCTOBtn.Click
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            LineEntryViewer(TropariaViewer, OCTO_TroparionTextBox.Text.Trim, OCTO_TroparionTEXTTextBox.Text.Trim, False)
        End If
    End Sub

    Private Sub TropariaDBtn_Click(sender As Object, e As EventArgs) Handles TropariaDBtn.Click
        ' Same clear-then-append sequence as the other troparia buttons, but with two troparia
        ' before the kondakion.
        LineEntryViewer(TropariaViewer, D_Troparion1TextBox.Text.Trim, DD_Troparion1TextBox.Text.Trim, False)
        LineEntryViewer(TropariaViewer, D_Troparion2TextBox.Text.Trim, DD_Troparion2TextBox.Text.Trim, True)
        LineEntryViewer(TropariaViewer, D_Kondakion1TextBox.Text.Trim, DD_Kondakion1TextBox.Text.Trim, True)
    End Sub

    '==============Isozikon=========================
    Private Sub IsozikonMBtn_Click(sender As Object, e As EventArgs) Handles IsozikonMBtn.Click
        ' A fixed heading is used here because this section has no heading box of its own.
        LineEntryViewer(IsozikonViewer, "MENAION ISOZIKON", DM_IsozikonTextBox.Text.Trim, False)
    End Sub

    Private Sub IsozikonTBtn_Click(sender As Object, e As EventArgs) Handles IsozikonTBtn.Click

        ' The heading comes from ParseTriodion. If it returns blank text, the viewer is cleared
        ' and nothing is written.
        LineEntryViewer(IsozikonViewer, ParseTriodion(), Dt_IsozikonTextBox.Text.Trim, False)
    End Sub

    Private Sub IsozikonDBtn_Click(sender As Object, e As EventArgs) Handles IsozikonDBtn.Click
        LineEntryViewer(IsozikonViewer, "DAILY ISOZIKON", DD_IsozikonTextBox.Text.Trim, False)
    End Sub


    '==============Hirmoi=========================

    Private Sub HirmosMBtn_Click(sender As Object, e As EventArgs) Handles HirmosMBtn.Click
        LineEntryViewer(HirmoiViewer, M_HirmosTextBox.Text.Trim, DM_HirmosTextBox.Text.Trim, False)
    End Sub

    Private Sub HirmosTBtn_Click(sender As Object, e As EventArgs) Handles HirmosTBtn.Click
        LineEntryViewer(HirmoiViewer, T_HirmosTextBox.Text.Trim, Dt_HirmosTextBox.Text.Trim, False)
    End Sub

    Private Sub HirmosDBtn_Click(sender As Object, e As EventArgs) Handles HirmosDBtn.Click
        ' Fixed heading, because this section has no heading box of its own. The text is
        ' uppercased when written.
        LineEntryViewer(HirmoiViewer, "DAILY Hirmos", DD_HirmosTextBox.Text.Trim, False)
    End Sub


    '==============Communions=========================
    Private Sub CommunionMBtn_Click(sender As Object, e As EventArgs) Handles CommunionMBtn.Click
        ' Builds the communion view from three sections in order. Each later section appears only
        ' if its box has text, though its line break is added either way.
        LineEntryViewer(CommunionViewer, "KINONIKON", DM_KinonikonTextBox.Text.Trim, False)
        LineEntryViewer(CommunionViewer, "AFTER COMMUNION", M_Post_CommunionTextBox.Text.Trim, True)
        LineEntryViewer(CommunionViewer, "APOLYSIS", DM_ApolysisTextBox.Text.Trim, True)
    End Sub

    Private Sub CommunionTBtn_Click(sender As Object, e As EventArgs) Handles CommunionTBtn.Click
        LineEntryViewer(CommunionViewer, "KINONIKON", Dt_KinonikonTextBox.Text.Trim, False)
        LineEntryViewer(CommunionViewer, "AFTER COMMUNION", T_Post_CommunionTextBox.Text.Trim, True)
        LineEntryViewer(CommunionViewer, "APOLYSIS", Dt_ApolysisTextBox.Text.Trim, True)
    End Sub

    Private Sub CommunionDBtn_Click(sender As Object, e As EventArgs) Handles CommunionDBtn.Click
        LineEntryViewer(CommunionViewer, "KINONIKON", DD_KinonikonTextBox.Text.Trim, False)
        LineEntryViewer(CommunionViewer, "AFTER COMMUNION", D_Post_CommunionTextBox.Text.Trim, True)
        LineEntryViewer(CommunionViewer, "APOLYSIS", DD_ApolysisTextBox.Text.Trim, True)
    End Sub

    '==============Antiphons=========================
    Private Sub AntiphonMBtn_Click(sender As Object, e As EventArgs) Handles AntiphonMBtn.Click
        ' The prayer section clears AntiphonsViewer and the antiphon text is appended beneath it.
        LineEntryViewer(AntiphonsViewer, "ANTIPHONS PRAYER", DM_Field2TextBox.Text.Trim, False)
        LineEntryViewer(AntiphonsViewer, M_AntiphonsTextBox.Text.Trim, DM_AntiphonsTextBox.Text.Trim, True)
    End Sub

    Private Sub AntiphonTBtn_Click(sender As Object, e As EventArgs) Handles AntiphonTBtn.Click
        LineEntryViewer(AntiphonsViewer, "ANTIPHONS PRAYER", Dt_Field2TextBox.Text.Trim, False)
        LineEntryViewer(AntiphonsViewer, T_AntiphonsTextBox.Text.Trim, Dt_AntiphonsTextBox.Text.Trim, True)
    End Sub

    Private Sub AntiphonSSBtn_Click(sender As Object, e As EventArgs) Handles AntiphonSSBtn.Click
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            LineEntryViewer(AntiphonsViewer, "ANTIPHONS PRAYER", DSS_Field2TextBox.Text.Trim, False)
            LineEntryViewer(AntiphonsViewer, SSUN_AntiphonsTextBox.Text.Trim, DSS_AntiphonsTextBox.Text.Trim, True)
        End If
    End Sub

    Private Sub AntiphonDBtn_Click(sender As Object, e As EventArgs) Handles AntiphonDBtn.Click
        ' On a Sunday this shows the OCTO prayer and Sunday antiphons. On any other day it shows
        ' the daily prayer and antiphons under the heading from D_AntiphonsTextBox.
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            LineEntryViewer(AntiphonsViewer, "ANTIPHONS PRAYER", OCTO_AntiphonsPRAYERTextBox.Text.Trim, False)
            LineEntryViewer(AntiphonsViewer, "SUNDAY ANTIPHONS", OCTO_AntiphonsTEXTTextBox.Text.Trim, True)
        Else
            LineEntryViewer(AntiphonsViewer, "ANTIPHONS PRAYER", DD_Antiphons_PrayerTextBox.Text.Trim, False)
            LineEntryViewer(AntiphonsViewer, D_AntiphonsTextBox.Text.Trim, DD_AntiphonsTextBox.Text.Trim, True)
        End If

    End Sub

    '==============Notes=========================
    Private Sub NotesMBtn_Click(sender As Object, e As EventArgs) Handles NotesMBtn.Click

        ' Covers three of the four cases for the two note boxes. When both are blank, no branch
        ' runs and NotesViewer keeps its previous content.
        If DM_Field3TextBox.Text.Trim.Length > 0 And M_Special_BlessingsTextBox.Text.Trim.Length > 0 Then
            LineEntryViewer(NotesViewer, "MENAION", DM_Field3TextBox.Text.Trim, False)
            ' A run of 50 underscores, from StrDup, acts as the heading that separates the special
            ' blessings from the Menaion note above.
            LineEntryViewer(NotesViewer, StrDup(50, "_"), M_Special_BlessingsTextBox.Text.Trim, True)
        ElseIf DM_Field3TextBox.Text.Trim.Length > 0 And M_Special_BlessingsTextBox.Text.Trim.Length < 1 Then
            LineEntryViewer(NotesViewer, "MENAION", DM_Field3TextBox.Text.Trim, False)
        ElseIf DM_Field3TextBox.Text.Trim.Length < 1 And M_Special_BlessingsTextBox.Text.Trim.Length > 0 Then
            ' When only the special blessings have text, they are shown under the MENAION heading
            ' in a freshly cleared viewer.
            LineEntryViewer(NotesViewer, "MENAION", M_Special_BlessingsTextBox.Text.Trim, False)
        End If

    End Sub

End Class

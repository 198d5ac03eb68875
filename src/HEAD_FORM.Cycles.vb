Partial Public Class HEAD_FORM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works out the day's place in each cycle from DatePicker.Value and filters every binding
    ''' source to the day's row.
    ''' </summary>
    Private Sub COORDINATE_CYCLES()
        Dim Today_ As Date = DatePicker.Value.Date

        ' The Menaion counts the days of a leap year, 29 February being 60.
        CalendarIndex = Today_.DayOfYear
        If Not Date.IsLeapYear(Today_.Year) And Today_.Month > 2 Then CalendarIndex += 1
        DayofWeekIndex = Today_.DayOfWeek

        ' The Triodion counts one index a day with Pascha at 77; before this year's Triodion the
        ' count goes on from last year's Pascha.
        EasterDate = GregorianEaster(Today_.Year)
        LastEasterDate = GregorianEaster(Today_.Year - 1)
        TriodionStartDate = EasterDate.AddDays(-76)
        If Today_ < TriodionStartDate Then EasterDate = LastEasterDate
        TriodionIndex = CInt((Today_ - EasterDate).TotalDays) + 77
        AllSaintsDay = EasterDate.AddDays(56)

        ' The Presentation (2 February) is kept until 9 February, or until Cheesefare Sunday when
        ' the fast begins earlier.
        LeaveTakingPresentation = New Date(Today_.Year, 2, 9)
        Dim CheesefareSunday As Date = GregorianEaster(Today_.Year).AddDays(-49)
        If CheesefareSunday < LeaveTakingPresentation Then LeaveTakingPresentation = CheesefareSunday
        If LeaveTakingPresentation < New Date(Today_.Year, 2, 2) Then LeaveTakingPresentation = New Date(Today_.Year, 2, 2)

        ' The after-Cross cycle starts on the Monday after the Sunday after the Exaltation
        ' (14 September) and runs until the next Triodion begins.
        CrossFeastDate = New Date(Today_.Year, 9, 14)
        LastCrossFeastDate = CrossFeastDate.AddYears(-1)
        AfterCrossStartDate = AfterCrossStart(CrossFeastDate)
        LastAfterCrossStartDate = AfterCrossStart(LastCrossFeastDate)
        If Today_ >= AfterCrossStartDate Then
            AfterCrossFeastIndex = CInt((Today_ - AfterCrossStartDate).TotalDays) + 1
        ElseIf Today_ < TriodionStartDate Then
            AfterCrossFeastIndex = CInt((Today_ - LastAfterCrossStartDate).TotalDays) + 1
        Else
            AfterCrossFeastIndex = 0
        End If

        ' The eight tones turn weekly from Thomas Sunday, the eleven Eothina from All Saints.
        Dim ThomasSunday As Date = EasterDate.AddDays(7)
        If Today_ < ThomasSunday Then ThomasSunday = LastEasterDate.AddDays(7)
        Dim Tone As Integer = CInt(Math.Floor((Today_ - ThomasSunday).TotalDays / 7)) Mod 8 + 1
        Dim EothinaStart As Date = AllSaintsDay
        If Today_ < EothinaStart Then EothinaStart = LastEasterDate.AddDays(56)
        Eothina = CInt(Math.Floor((Today_ - EothinaStart).TotalDays / 7)) Mod 11 + 1

        EastrDte.Text = GregorianEaster(Today_.Year).ToShortDateString
        Calculated_Tone.Text = CStr(Tone)
        CalendarToneBox.Text = "Tone " & Tone
        DialedCoordinator.Text = CStr(TriodionIndex)

        MenaionBindingSource.Filter = "[M-Index] = " & CalendarIndex
        DetailedMenaionBindingSource.Filter = "[dM-Index] = " & CalendarIndex
        MvReadingsBindingSource.Filter = "[mvIndex] = " & CalendarIndex
        WorkMenaionBindingSource.Filter = "[Id] = " & CalendarIndex
        SpecialSunBindingSource.Filter = "[SSUN-Index] = " & CalendarIndex
        DetailedSSunBindingSource.Filter = "[dSS-Index] = " & CalendarIndex
        SSnReadingsBindingSource.Filter = "[SSnIndex] = " & CalendarIndex
        SpecialSaturdayBindingSource.Filter = "[SSAT-Index] = " & CalendarIndex
        DetailedSSatBindingSource.Filter = "[dSt-Index] = " & CalendarIndex
        SStReadingsBindingSource.Filter = "[SStIndex] = " & CalendarIndex
        DetailedTriodionBindingSource.Filter = "[dt-Index] = " & TriodionIndex
        TvReadingsBindingSource.Filter = "[tvIndex] = " & TriodionIndex
        AfterCrossBindingSource.Filter = "[AC-Index] = " & AfterCrossFeastIndex
        DailyBindingSource.Filter = "[D-Index] = " & DayofWeekIndex + 1
        DetailedDailyBindingSource.Filter = "[dD-Index] = " & DayofWeekIndex
        OCTOECHOSBindingSource.Filter = "[OCTO-Index] = " & Tone
        EothenaBindingSource.Filter = "[EO-Index] = " & Eothina
        CheckerBoardBindingSource.Filter = "[cbMenaionQ] = " & CalendarIndex & " And [cbTriodionQ] = " & TriodionIndex
        CalculatedTableBindingSource.Filter = "[MenaionQ] = " & CalendarIndex & " And [TriodionQ] = " & TriodionIndex &
            " And [AfterCrossQ] = " & AfterCrossFeastIndex & " And [DayQ] = " & DayofWeekIndex
    End Sub

    ''' <summary>
    ''' Empties the boxes of a binding source left with no row (Mono's bindings go on showing the
    ''' last row they had).
    ''' </summary>
    Private Sub BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles _
        AfterCrossBindingSource.ListChanged,
        CalculatedTableBindingSource.ListChanged,
        CheckerBoardBindingSource.ListChanged,
        DailyBindingSource.ListChanged,
        DetailedDailyBindingSource.ListChanged,
        DetailedMenaionBindingSource.ListChanged,
        DetailedSSatBindingSource.ListChanged,
        DetailedSSunBindingSource.ListChanged,
        DetailedTriodionBindingSource.ListChanged,
        EothenaBindingSource.ListChanged,
        MenaionBindingSource.ListChanged,
        MvReadingsBindingSource.ListChanged,
        OCTOECHOSBindingSource.ListChanged,
        SimilarCodeTankBindingSource.ListChanged,
        SpecialSaturdayBindingSource.ListChanged,
        SpecialSunBindingSource.ListChanged,
        SSnReadingsBindingSource.ListChanged,
        SStReadingsBindingSource.ListChanged,
        TRISAGIONtextBindingSource.ListChanged,
        TriodionBindingSource.ListChanged,
        TvReadingsBindingSource.ListChanged,
        WorkMenaionBindingSource.ListChanged
        If CType(sender, BindingSource).Count = 0 Then CLEAR_BOXES(Me, sender)
    End Sub

    Private Sub CLEAR_BOXES(Parent As Control, Source As Object)
        For Each Box As Control In Parent.Controls
            If Box.DataBindings.Cast(Of Binding).Any(Function(BoxBinding) BoxBinding.DataSource Is Source) Then Box.Text = ""
            CLEAR_BOXES(Box, Source)
        Next
    End Sub

    ''' <summary>
    ''' Stops (or starts again, showing what was filled) the binding sources' change notices, so
    ''' that tables filled on the BackgroundWorkers' threads touch no control.
    ''' </summary>
    Private Sub QUIET_BINDINGS(Quiet As Boolean)
        For Each Source As BindingSource In components.Components.OfType(Of BindingSource)()
            Source.RaiseListChangedEvents = Not Quiet
            If Not Quiet Then Source.ResetBindings(False)
        Next
    End Sub

    ''' <summary>
    ''' Easter Sunday of the Gregorian calendar (the anonymous Gregorian algorithm).
    ''' </summary>
    Private Shared Function GregorianEaster(Year_ As Integer) As Date
        Dim a As Integer = Year_ Mod 19
        Dim b As Integer = Year_ \ 100
        Dim c As Integer = Year_ Mod 100
        Dim h As Integer = (19 * a + b - b \ 4 - (b - (b + 8) \ 25 + 1) \ 3 + 15) Mod 30
        Dim l As Integer = (32 + 2 * (b Mod 4) + 2 * (c \ 4) - h - c Mod 4) Mod 7
        Dim m As Integer = (a + 11 * h + 22 * l) \ 451
        Dim Month_ As Integer = (h + l - 7 * m + 114) \ 31
        Dim Day_ As Integer = (h + l - 7 * m + 114) Mod 31 + 1
        Return New Date(Year_, Month_, Day_)
    End Function

    Private Shared Function AfterCrossStart(CrossFeast As Date) As Date
        Dim SundayAfter As Date = CrossFeast.AddDays(7 - CrossFeast.DayOfWeek)
        Return SundayAfter.AddDays(1)
    End Function

    ''' <summary>
    ''' Fills the calendar boxes and writes the day's typicon in the order of the Divine Liturgy.
    ''' </summary>
    Private Sub MAKE_SCREENS()
        Liturgy_Face.Clear()
        TriodionCross.Text = ""
        OctaveMarker.Text = ""
        CalendarOrthrosBox.Text = ""
        CALCULATE_CHECKERBOARD()

        CalendarMiddleBox.Text = CalendarFeast(CheckerBoard_UPPER_BOX.Text, MenaionMiddleTextBox.Text)
        CalendarBottomBox.Text = CalendarFeast(CheckerBoard_BOTTOM_BOX.Text, MenaionBottomTextBox.Text)

        LineEntry(Liturgy_Face, GOLiturgy.Text, DatePicker.Value.ToLongDateString, False, False, "Center")
        LineEntry(Liturgy_Face, "ISODIKON: ", GOIsozikon.Text, True, True, "Left")
        ADD_TODAY_TROPARIA()
        ADD_TODAY_TRISAGION()
        ADD_TODAY_READINGS()
        ADD_TODAY_SPECIAL_PETITIONS()
        LineEntry(Liturgy_Face, "HIRMOS: ", GOHirmos.Text, False, True, "Left")
        ADD_TODAY_KINO()
        ADD_TODAY_POSTC()
        ADD_TODAY_SPECIAL()
        LineEntry(Liturgy_Face, "APOLYSIS: ", GOApolysis.Text, False, True, "Left")

        COLOR_PAGES()
    End Sub

    ''' <summary>
    ''' The feast a calendar box shows: the cycle the CheckerBoard code names, else the Menaion's.
    ''' </summary>
    Private Function CalendarFeast(Code As String, MenaionText As String) As String
        Select Case Code.Trim.ToUpper
            Case "T"
                Return T_FeastTextBox.Text
            Case "SS"
                Return SSUN_FeastTextBox.Text
            Case "ST"
                Return SSAT_FeastTextBox.Text
            Case "AC"
                Return AC_FeastTextBox.Text
            Case Else
                Return MenaionText
        End Select
    End Function

    ''' <summary>
    ''' Writes the shown day into row r of the sheet, the feast in column 4 formatted after its class.
    ''' </summary>
    Private Sub MyExcelRoutine(ByVal xlSheet, ByVal r)
        xlSheet.Cells(r, 1).Value = DatePicker.Value.ToShortDateString()
        xlSheet.Cells(r, 2).Value = CalendarToneBox.Text.Trim
        xlSheet.Cells(r, 3).Value = CalendarOrthrosBox.Text.Trim
        xlSheet.Cells(r, 4).Value = M_FeastTextBox.Text.Trim
        xlSheet.Cells(r, 5).Value = CalendarMiddleBox.Text.Trim
        xlSheet.Cells(r, 6).Value = CalendarBottomBox.Text.Trim
        xlSheet.Cells(r, 7).Value = CalendarEpistleBox.Text.Trim
        xlSheet.Cells(r, 8).Value = CalendarGospelBox.Text.Trim
        xlSheet.Cells(r, 9).Value = Liturgy_Face.Text.Trim

        Select Case Val(M_ClassTextBox.Text)
            Case 1
                FeastSetting1Class(xlSheet, r)
            Case 2
                FeastSetting2Class(xlSheet, r)
            Case 3
                FeastSetting3Class(xlSheet, r)
            Case 4
                FeastSetting4Class(xlSheet, r)
        End Select
    End Sub

    Private Sub BUILD_INDEX_Click(sender As Object, e As EventArgs) Handles BUILD_INDEX.Click
        BUILD_INDEX_BOARD.ShowDialog()
        BUILD_INDEX_BOARD.Dispose()
    End Sub

    Private Sub SaveCHECKERBOARD_Click(sender As Object, e As EventArgs) Handles SaveCHECKERBOARD.Click
        Me.Validate()
        Me.CheckerBoardBindingSource.EndEdit()
        Me.CheckerBoardTableAdapter.Update(Me.Typiconc_QualeNorDataSet.CheckerBoard)
    End Sub

    ''' <summary>
    ''' Keeps the shown day's calculated values in its CalculatedTable row, adding the row when the
    ''' day has none.
    ''' </summary>
    Private Sub UPLOAD_TODAY_TYPICON_Click(sender As Object, e As EventArgs) Handles UPLOAD_TODAY_TYPICON.Click
        If CalculatedTableBindingSource.Count = 0 Then
            CalculatedTableBindingSource.AddNew()
            MenaionQTextBox.Text = CStr(CalendarIndex)
            TriodionQTextBox.Text = CStr(TriodionIndex)
            AfterCrossQTextBox.Text = CStr(AfterCrossFeastIndex)
            DayQTextBox.Text = CStr(DayofWeekIndex)
        End If
        LiturgyCALTextBox.Text = GOLiturgy.Text
        IsozikonCALTextBox.Text = GOIsozikon.Text
        HirmosCalTextBox.Text = GOHirmos.Text
        ApolysisCALTextBox.Text = GOApolysis.Text
        KondakionCALTextBox.Text = GOKondakion.Text
        TrisagionQTextBox.Text = GOTrisagion.Text
        AscetismCALTextBox.Text = GoFast_Abstinence.Text

        Me.Validate()
        Me.CalculatedTableBindingSource.EndEdit()
        Me.CalculatedTableTableAdapter.Update(Me.Typiconc_QualeNorDataSet.CalculatedTable)
    End Sub

End Class

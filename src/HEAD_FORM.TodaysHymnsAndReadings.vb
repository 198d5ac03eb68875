' Picks the day's Liturgy hymns and readings from sets of form text boxes and passes each
' heading-and-text pair to LineEntry together with Liturgy_Face. Short codes typed into the
' CheckerBoard and class boxes choose which set (M, T, SSUN, SSAT, AC or the D defaults) supplies
' each item, and several items fall back to another set when the chosen one is blank.
' CalendarIndex, TriodionIndex and the DatePicker weekday add day-specific overrides.
' ADD_TODAY_READINGS clears the shared holder fields, then calls EPISTLESelection and
' GOSPELSelection, which fill those fields and the Calendar boxes. The three boxes are then cut at
' " *" and abbreviated by REPLACE_AUTHOR.
Partial Public Class HEAD_FORM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Emits the troparia heading, the optional Sunday Octoechos troparion, three troparion slots,
    ''' an optional titular line and the kondakia, each slot chosen by its own CheckerBoard code.
    ''' </summary>
    Private Sub ADD_TODAY_TROPARIA()
        ' The code "VL" suppresses the whole troparia section, including the heading.
        If CheckerBoard_Trop1.Text.Trim.ToUpper = "VL" Then Exit Sub
        LineEntry(Liturgy_Face, "TROPARIA", "'Hymns of the Feasts'", True, True, "LEFT")
        ' On a Sunday the Octoechos troparion is added only when neither class equals 1; Val reads
        ' non-numeric text as 0.
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday And Val(M_ClassTextBox.Text) <> 1 And Val(T_ClassTextBox.Text) <> 1 Then LineEntry(Liturgy_Face, OCTO_TroparionTextBox.Text, OCTO_TroparionTEXTTextBox.Text.Trim, False, False, "LEFT")

        ' Each hymn is carried as a pair: the ...TXT variable goes in LineEntry's heading position
        ' and the other in its text position. Both start empty, so an unmatched code leaves a
        ' blank pair.
        Dim TRP1TXT As String = ""
        Dim TRP1 As String = ""
        Dim TRP2TXT As String = ""
        Dim TRP2 As String = ""
        Dim TRP3TXT As String = ""
        Dim TRP3 As String = ""
        Dim KOND1TXT As String = ""
        Dim KOND1 As String = ""

        ' The letters choose the source set: M, T, SSAT (ST) or SSUN (SS). A leading 2 or 3
        ' appends a repeat note to the body, and M2 takes the second M troparion.
        Select Case CheckerBoard_Trop1.Text.Trim.ToUpper
            Case "M"
                TRP1TXT = M_Troparion1TextBox.Text
                TRP1 = DM_Troparion1TextBox.Text
            Case "2M"
                TRP1TXT = M_Troparion1TextBox.Text
                ' The suffix is added after Trim, so TRP1 is never blank for the 2x and 3x codes.
                ' The default fallback below therefore cannot replace them, even when the source
                ' text is empty.
                TRP1 = DM_Troparion1TextBox.Text.Trim & " - (Twice)"
            Case "3M"
                TRP1TXT = M_Troparion1TextBox.Text
                TRP1 = DM_Troparion1TextBox.Text.Trim & " - (3 Times)"
            Case "M2"
                TRP1TXT = M_Troparion2TextBox.Text
                TRP1 = DM_Troparion2TextBox.Text
            Case "T"
                TRP1TXT = T_Troparion1TextBox.Text
                TRP1 = Dt_Troparion1TextBox.Text
            Case "2T"
                TRP1TXT = T_Troparion1TextBox.Text
                TRP1 = Dt_Troparion1TextBox.Text.Trim & " - (Twice)"
            Case "3T"
                TRP1TXT = T_Troparion1TextBox.Text
                TRP1 = Dt_Troparion1TextBox.Text.Trim & " - (3 Times)"
            Case "ST"
                TRP1TXT = SSAT_Troparion1TextBox.Text
                TRP1 = DSt_Troparion1TextBox.Text
            Case "SS"
                TRP1TXT = SSUN_Troparion1TextBox.Text
                TRP1 = DSS_Troparion1TextBox.Text
        End Select

        ' A blank first troparion (unknown code or empty source) switches both the first and
        ' second slots to the D defaults. The second select below replaces that default only when
        ' CheckerBoard_Trop2 holds one of its codes.
        If TRP1.Trim.Length < 1 Then
            TRP1TXT = D_Troparion1TextBox.Text
            TRP1 = DD_Troparion1TextBox.Text
            TRP2TXT = D_Troparion2TextBox.Text
            TRP2 = DD_Troparion2TextBox.Text
        End If
        LineEntry(Liturgy_Face, TRP1TXT, TRP1, False, False, "LEFT")


        ' With no matching code, TRP2 keeps whatever the fallback above set, or stays empty.
        Select Case CheckerBoard_Trop2.Text.Trim.ToUpper
            Case "M"
                TRP2TXT = M_Troparion2TextBox.Text
                TRP2 = DM_Troparion2TextBox.Text
            Case "M1"
                TRP2TXT = M_Troparion1TextBox.Text
                TRP2 = DM_Troparion1TextBox.Text
            Case "T"
                TRP2TXT = T_Troparion2TextBox.Text
                TRP2 = Dt_Troparion2TextBox.Text
            Case "T1"
                TRP2TXT = T_Troparion1TextBox.Text
                TRP2 = Dt_Troparion1TextBox.Text
            Case "SS"
                TRP2TXT = SSUN_Troparion1TextBox.Text
                TRP2 = DSS_Troparion1TextBox.Text
        End Select
        LineEntry(Liturgy_Face, TRP2TXT, TRP2, False, False, "LEFT")

        ' The third slot has no fallback, so an unmatched code passes empty strings to LineEntry.
        Select Case CheckerBoard_Trop3.Text.Trim.ToUpper
            Case "M"
                TRP3TXT = M_Troparion3TextBox.Text
                TRP3 = DM_Troparion3TextBox.Text
            Case "M1"
                TRP3TXT = M_Troparion1TextBox.Text
                TRP3 = DM_Troparion1TextBox.Text
            Case "M2"
                TRP3TXT = M_Troparion2TextBox.Text
                TRP3 = DM_Troparion2TextBox.Text
            Case "T"
                TRP3TXT = T_Troparion3TextBox.Text
                TRP3 = Dt_Troparion3TextBox.Text
            Case "T2"
                TRP3TXT = T_Troparion2TextBox.Text
                TRP3 = Dt_Troparion2TextBox.Text
            Case "ST"
                TRP3TXT = SSAT_Troparion2TextBox.Text
                TRP3 = DSt_Troparion2TextBox.Text
        End Select
        LineEntry(Liturgy_Face, TRP3TXT, TRP3, False, False, "LEFT")

        If CheckerBoard_Titular.Text.Trim.ToUpper = "Y" Then
            LineEntry(Liturgy_Face, "Troparion of the titular Saint of the Parish", " ...", True, False, "LEFT")
        End If

        ' TM and MT emit the first-named source at once as an ordinary kondakion. They then leave
        ' the other source in KOND1, to be emitted last with the "FINAL " prefix. Single codes
        ' emit just the final one.
        Select Case CheckerBoard_Kondakion.Text.Trim.ToUpper
            Case "M"
                KOND1TXT = "FINAL " & M_Kondakion1TextBox.Text
                KOND1 = DM_Kondakion1TextBox.Text
            Case "M2"
                KOND1TXT = "FINAL " & M_Kondakion2TextBox.Text
                KOND1 = DM_Kondakion2TextBox.Text
            Case "TM"
                KOND1TXT = T_Kondakion1TextBox.Text
                KOND1 = Dt_Kondakion1TextBox.Text
                LineEntry(Liturgy_Face, KOND1TXT, KOND1, False, False, "LEFT")
                KOND1TXT = "FINAL " & M_Kondakion1TextBox.Text
                KOND1 = DM_Kondakion1TextBox.Text

            Case "MT"
                KOND1TXT = M_Kondakion1TextBox.Text
                KOND1 = DM_Kondakion1TextBox.Text
                LineEntry(Liturgy_Face, KOND1TXT, KOND1, False, False, "LEFT")
                KOND1TXT = "FINAL " & T_Kondakion1TextBox.Text
                KOND1 = Dt_Kondakion1TextBox.Text
            Case "T"
                KOND1TXT = "FINAL " & T_Kondakion1TextBox.Text
                KOND1 = Dt_Kondakion1TextBox.Text
        End Select
        ' Only the final kondakion's body is checked. For example, code TM with an empty
        ' DM_Kondakion1 still writes the T kondakion, and the D kondakion then replaces the M one
        ' as final.
        If KOND1.Trim.Length < 1 Then
            KOND1TXT = "FINAL " & D_Kondakion1TextBox.Text
            KOND1 = DD_Kondakion1TextBox.Text
        End If
        LineEntry(Liturgy_Face, KOND1TXT, KOND1, False, False, "LEFT")

    End Sub

    ''' <summary>
    ''' Sets a filter on TRISAGIONtextBindingSource by TrisagionINDEX, then passes
    ''' TrisagionTXTTextBox's text to LineEntry.
    ''' </summary>
    Private Sub ADD_TODAY_TRISAGION()
        ' The filter starts at index 1 and each later match overwrites it. Because the
        ' TriodionIndex select runs second, it wins over the CalendarIndex one when both match.
        TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = 1"
        Select Case CalendarIndex
            Case 6, 7, 14, 360
                TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = 2"
            Case 361, 366
                ' For these two days index 2 applies only on weekdays; on a Sunday the filter
                ' stays at 1.
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then
                    TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = 2"
                End If
            Case 214, 258, 265
                TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = 3"
        End Select

        Select Case TriodionIndex
            Case 49 ' first 7-day of LENT - Reg. Sunday
                TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = 3"
            Case 69, 76, 77, 78, 79, 80, 81, 82, 83, 115, 126, 127, 132 ' post-penticost - days of the week
                TRISAGIONtextBindingSource.Filter = "[TrisagionINDEX] = 2"

        End Select
        LineEntry(Liturgy_Face, "TRISAGION: ", TrisagionTXTTextBox.Text, False, True, "left")


    End Sub

    ''' <summary>
    ''' Resets the shared reading fields and picks the Orthros gospel. It then runs epistle
    ''' selection before gospel selection, and finally trims and abbreviates the three calendar
    ''' boxes.
    ''' </summary>
    Private Sub ADD_TODAY_READINGS()

        ' These are class fields shared with EPISTLESelection and GOSPELSelection, which assign
        ' them only in some branches. Without this reset, an LRGospelHolder left from a previous
        ' run would still override the calendar box.
        EpistleTxt = ""
        GospelTxt = ""
        EpistleHolder = ""
        GospelHolder = ""
        LREpistleHolder = ""
        LRGospelHolder = ""

        ' Unlike the troparia codes, this code is not trimmed, so it must match exactly apart from
        ' case. With no match the box keeps its previous text.
        Select Case CheckerBoard_Orthros.Text.ToUpper
            Case "T"
                CalendarOrthrosBox.Text = T_Orthros_GospelTextBox.Text
            Case "M"
                CalendarOrthrosBox.Text = M_Orthros_GospelTextBox.Text
            Case "LR"
                CalendarOrthrosBox.Text = TvReading1TextBox.Text
        End Select
        ' On Sundays an empty Orthros gospel falls back to the EO field; on other days it can stay
        ' empty.
        If CalendarOrthrosBox.Text.Trim.Length < 1 And DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then CalendarOrthrosBox.Text = EO_Orthros_GospelTextBox.Text
        ' These two calls fill CalendarEpistleBox and CalendarGospelBox, which the cutting below
        ' then rewrites, so they must run first.
        EPISTLESelection()
        GOSPELSelection()

        ' Cuts each reading at its first " *" and keeps the space. For "Heb 1:1-12 *x", InStr
        ' returns 11, so Left keeps "Heb 1:1-12 ", and REPLACE_AUTHOR then gives "HEB 1:1-12 ".
        If InStr(CalendarEpistleBox.Text, " *", CompareMethod.Text) > 0 Then CalendarEpistleBox.Text = Strings.Left(CalendarEpistleBox.Text, InStr(CalendarEpistleBox.Text, " *", CompareMethod.Text))
        REPLACE_AUTHOR(CalendarEpistleBox)

        If InStr(CalendarGospelBox.Text, " *", CompareMethod.Text) > 0 Then CalendarGospelBox.Text = Strings.Left(CalendarGospelBox.Text, InStr(CalendarGospelBox.Text, " *", CompareMethod.Text))
        REPLACE_AUTHOR(CalendarGospelBox)

        If InStr(CalendarOrthrosBox.Text, " *", CompareMethod.Text) > 0 Then CalendarOrthrosBox.Text = Strings.Left(CalendarOrthrosBox.Text, InStr(CalendarOrthrosBox.Text, " *", CompareMethod.Text))
        REPLACE_AUTHOR(CalendarOrthrosBox)

    End Sub

    ''' <summary>
    ''' Picks the epistle by code, then falls back through the Triodion set (only while
    ''' TriodionIndex is 1 to 350), then M, then D. It stops at the first non-blank reference.
    ''' </summary>
    Private Sub EPISTLESelection()
        Select Case CheckerBoard_Epistle.Text.ToUpper
            Case "T"
                ' Outside that range, T leaves EpistleHolder empty, and the fallback, using the
                ' same range, also skips the Triodion set and takes M.
                If TriodionIndex > 0 And TriodionIndex < 351 Then
                    EpistleHolder = T_Liturgy_EpistleTextBox.Text
                    EpistleTxt = Dt_Liturgy_EpistleTextBox.Text
                End If
            Case "M"
                EpistleHolder = M_Liturgy_EpistleTextBox.Text
                EpistleTxt = DM_Liturgy_EpistleTextBox.Text
            Case "SS"
                EpistleHolder = SSUN_Liturgy_EpistleTextBox.Text
                EpistleTxt = DSS_Liturgy_EpistleTextBox.Text
            Case "ST"
                EpistleHolder = SSAT_Liturgy_EpistleTextBox.Text
                EpistleTxt = DSt_Liturgy_EpistleTextBox.Text
            ' LR fills only LREpistleHolder, so EpistleHolder still goes through the whole
            ' fallback chain.
            Case "LR"
                LREpistleHolder = TvReading2TextBox.Text

        End Select
        If EpistleHolder.Trim.Length < 1 Then
            If TriodionIndex > 0 And TriodionIndex < 351 Then
                EpistleHolder = T_Liturgy_EpistleTextBox.Text
                EpistleTxt = Dt_Liturgy_EpistleTextBox.Text
            End If
        End If

        If EpistleHolder.Trim.Length < 1 Then
            EpistleHolder = M_Liturgy_EpistleTextBox.Text
            EpistleTxt = DM_Liturgy_EpistleTextBox.Text
        End If
        If EpistleHolder.Trim.Length < 1 Then
            EpistleHolder = D_Liturgy_EpistleTextBox.Text
            EpistleTxt = DD_Liturgy_EpistleTextBox.Text
        End If

        ' The calendar box prefers the LR reading, but LineEntry below always uses EpistleHolder.
        ' For example, code LR with TvReading2 "Rom 5:1" and M epistle "Gal 2:16" shows "Rom 5:1"
        ' in the box, while "Epistle: Gal 2:16" goes to LineEntry.
        If LREpistleHolder.Trim.Length > 0 Then
            CalendarEpistleBox.Text = LREpistleHolder
        Else
            CalendarEpistleBox.Text = EpistleHolder
        End If
        ' LR with an empty TvReading2 clears the box instead of showing the fallback epistle.
        If CheckerBoard_Epistle.Text.ToUpper = "LR" And LREpistleHolder.Trim.Length < 1 Then CalendarEpistleBox.Text = ""
        ' Nothing is passed when every source is blank.
        If EpistleHolder.Trim.Length > 0 Then LineEntry(Liturgy_Face, "Epistle: " & EpistleHolder, EpistleTxt, True, True, "left")
    End Sub

    ''' <summary>
    ''' Works like EPISTLESelection, but code T takes the AC fields whenever AfterCrossFeastIndex is
    ''' positive.
    ''' </summary>
    Private Sub GOSPELSelection()
        Select Case CheckerBoard_Gospel.Text.ToUpper
            Case "T"
                If AfterCrossFeastIndex > 0 Then
                    GospelHolder = AC_Liturgy_GospelTextBox.Text
                    GospelTxt = AC_Gospel_TextTextBox.Text
                Else
                    GospelHolder = T_Liturgy_GospelTextBox.Text
                    GospelTxt = Dt_Liturgy_GospelTextBox.Text
                End If
            Case "M"
                GospelHolder = M_Liturgy_GospelTextBox.Text
                GospelTxt = DM_Liturgy_GospelTextBox.Text
            Case "SS"
                GospelHolder = SSUN_Liturgy_GospelTextBox.Text
                GospelTxt = DSS_Liturgy_GospelTextBox.Text
            Case "ST"
                GospelHolder = SSAT_Liturgy_GospelTextBox.Text
                GospelTxt = DSt_Liturgy_GospelTextBox.Text
            Case "LR"
                LRGospelHolder = TvReading3TextBox.Text
        End Select

        ' The fallback uses the AC fields only for TriodionIndex 246 through 349. Any other value,
        ' including 0, takes the T fields without a range check.
        If GospelHolder.Trim.Length < 1 Then
            If TriodionIndex > 245 And TriodionIndex < 350 Then
                GospelHolder = AC_Liturgy_GospelTextBox.Text
                GospelTxt = AC_Gospel_TextTextBox.Text
            Else
                GospelHolder = T_Liturgy_GospelTextBox.Text
                GospelTxt = Dt_Liturgy_GospelTextBox.Text
            End If
        End If


        If GospelHolder.Trim.Length < 1 Then
            GospelHolder = M_Liturgy_GospelTextBox.Text
            GospelTxt = DM_Liturgy_GospelTextBox.Text
        End If
        If GospelHolder.Trim.Length < 1 Then
            GospelHolder = D_Liturgy_GospelTextBox.Text
            GospelTxt = DD_Liturgy_GospelTextBox.Text
        End If

        ' Follows the same LR rule as the epistle. The box shows LRGospelHolder when it is
        ' non-blank and is cleared when the code is LR but the reading is empty, while LineEntry
        ' always uses GospelHolder.
        CalendarGospelBox.Text = GospelHolder
        If LRGospelHolder.Trim.Length > 0 Then CalendarGospelBox.Text = LRGospelHolder
        If CheckerBoard_Gospel.Text.ToUpper = "LR" And LRGospelHolder.Trim.Length < 1 Then CalendarGospelBox.Text = ""
        If GospelHolder.Trim.Length > 0 Then LineEntry(Liturgy_Face, "Gospel: " & GospelHolder, GospelTxt, True, True, "left")
    End Sub

    ''' <summary>
    ''' Upper-cases the reference, then shortens book names in place. String.Replace is
    ''' case-sensitive and matches substrings anywhere, not whole words, so the upper-casing must
    ''' come first.
    ''' </summary>
    Private Sub REPLACE_AUTHOR(ReadingBox As TextBox)
        ReadingBox.Text = ReadingBox.Text.ToUpper
        ' Numbered books are replaced before the bare names below. If "JOHN" ran first, "FIRST
        ' JOHN 1:1" would become "FIRST JN 1:1" and would never match "FIRST JOHN".
        ReadingBox.Text = ReadingBox.Text.Replace("FIRST JOHN", "1 JN")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND JOHN", "2 JN")
        ReadingBox.Text = ReadingBox.Text.Replace("THIRD JOHN", "3 JN")
        ReadingBox.Text = ReadingBox.Text.Replace("FIRST TIMOTHY", "1 TIM")
        ReadingBox.Text = ReadingBox.Text.Replace("GALATIANS", "GAL")
        ReadingBox.Text = ReadingBox.Text.Replace("COLOSSIANS", "COL")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND TIMOTHY", "2 TIM")
        ReadingBox.Text = ReadingBox.Text.Replace("TITUS", "TI")
        ReadingBox.Text = ReadingBox.Text.Replace("HEBREWS", "HEB")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND CORINTHIANS", "2 COR")
        ReadingBox.Text = ReadingBox.Text.Replace("FIRST CORINTHIANS", "1 COR")
        ReadingBox.Text = ReadingBox.Text.Replace("FIRST PETER", "1 PT")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND PETER", "2 PT")
        ReadingBox.Text = ReadingBox.Text.Replace("EPHESIANS", "EPH")
        ReadingBox.Text = ReadingBox.Text.Replace("FIRST THESSALONIANS", "1 THES")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND THESSALONIANS", "2 THES")
        ReadingBox.Text = ReadingBox.Text.Replace("PHILIPPIANS", "PHIL")
        ReadingBox.Text = ReadingBox.Text.Replace("ROMANS", "ROM")
        ReadingBox.Text = ReadingBox.Text.Replace("JOHN", "JN")
        ReadingBox.Text = ReadingBox.Text.Replace("LUKE", "LK")
        ReadingBox.Text = ReadingBox.Text.Replace("MARK", "MK")
        ReadingBox.Text = ReadingBox.Text.Replace("MATTHEW", "MT")
        ReadingBox.Text = ReadingBox.Text.Replace("JAMES", "JAS")
        ReadingBox.Text = ReadingBox.Text.Replace("ISAIAH", "IS")
        ReadingBox.Text = ReadingBox.Text.Replace("GENESIS", "GEN")
        ReadingBox.Text = ReadingBox.Text.Replace("PROVERBS", "PROV")
        ReadingBox.Text = ReadingBox.Text.Replace("ZECHARIAH", "ZECH")
        ReadingBox.Text = ReadingBox.Text.Replace("EXODUS", "EXO")
        ReadingBox.Text = ReadingBox.Text.Replace("JOB", "JOB")
        ReadingBox.Text = ReadingBox.Text.Replace("JOEL", "JOEL")
        ReadingBox.Text = ReadingBox.Text.Replace("EZEKIEL", "EZEK")
        ReadingBox.Text = ReadingBox.Text.Replace("MALACHI", "MAL")
        ReadingBox.Text = ReadingBox.Text.Replace("ZEPHANIAH", "ZEPH")
        ReadingBox.Text = ReadingBox.Text.Replace("WISDOM", "WIS")
        ReadingBox.Text = ReadingBox.Text.Replace("NUMBERS", "NUM")
        ReadingBox.Text = ReadingBox.Text.Replace("SECOND KINGS", "2 KINGS")

    End Sub

    ''' <summary>
    ''' Emits the special petitions from the DM or DT field chosen by CBEmpty1TextBox, and only when
    ''' that field has text. The code is matched untrimmed and case-sensitively, so only an exact
    ''' "M" or "T" has an effect.
    ''' </summary>
    Private Sub ADD_TODAY_SPECIAL_PETITIONS()

        If CBEmpty1TextBox.Text.Trim.Length > 0 Then
            Select Case CBEmpty1TextBox.Text
                Case "M"
                    If DM_Field3TextBox.Text.Trim.Length > 0 Then LineEntry(Liturgy_Face, "SPECIAL PETITIONS: ", DM_Field3TextBox.Text, True, True, "Left")
                Case "T"
                    If DT_Field3TextBox.Text.Trim.Length > 0 Then LineEntry(Liturgy_Face, "SPECIAL PETITIONS: ", DT_Field3TextBox.Text, True, True, "Left")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Builds the kinonikon in layers, and each later Select can overwrite the earlier result. The
    ''' order is the weekday default, then M_ClassTextBox, then CalendarIndex, and last
    ''' T_ClassTextBox.
    ''' </summary>
    Private Sub ADD_TODAY_KINO()

        Dim TodayKinonikon As String = ""
        Select Case DatePicker.Value.DayOfWeek

            Case DayOfWeek.Sunday
                TodayKinonikon = "Praise the Lord from the highest. Alleluia!"
            Case DayOfWeek.Monday
                TodayKinonikon = "You make your angels like winds, and your ministers like blazing fires. Alleluia!"
            Case DayOfWeek.Tuesday
                TodayKinonikon = "The just shall be remembered forever. Alleluia!"
            Case DayOfWeek.Wednesday
                TodayKinonikon = "I will take the chalice of salvation and call upon the name of the Lord. Alleluia!"
            Case DayOfWeek.Thursday
                TodayKinonikon = "Their voice has gone forth over the whole world and their words to the limits of the universe. Alleluia!"
            Case DayOfWeek.Friday
                TodayKinonikon = "O Christ God, you brought about salvation in the midst of the earth. Alleluia!"
            Case DayOfWeek.Saturday
                TodayKinonikon = "O Lord, blessed are those You chose and adopted; their memory is from generation to generation. Alleluia!"
        End Select
        ' The class text is compared numerically with the integer cases. Classes 3 and 4 use the
        ' DM text when present, and class 3 on a Sunday also adds the Sunday verse: DM "X" gives
        ' "Praise the Lord from the highest. Alleluia! AND X".
        Select Case M_ClassTextBox.Text
            Case 3
                If DM_KinonikonTextBox.Text.Trim.Length > 0 Then TodayKinonikon = DM_KinonikonTextBox.Text.Trim
                If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then TodayKinonikon = ("Praise the Lord from the highest. Alleluia! AND " & TodayKinonikon).Trim
            Case 4
                If DM_KinonikonTextBox.Text.Trim.Length > 0 Then TodayKinonikon = DM_KinonikonTextBox.Text.Trim
        End Select

        ' These days take the DM text unconditionally, even when it is empty, so the result can be
        ' blank. Most of these groups also add the Sunday prefix.
        Select Case CalendarIndex
            Case 6, 219, 258, 360
                TodayKinonikon = DM_KinonikonTextBox.Text.Trim
            Case 14, 226, 265, 366
                TodayKinonikon = DM_KinonikonTextBox.Text.Trim
                If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then TodayKinonikon = ("Praise the Lord from the highest. Alleluia! AND " & TodayKinonikon).Trim
            Case 33, 85, 228, 252, 326, 344
                TodayKinonikon = DM_KinonikonTextBox.Text.Trim
                If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then TodayKinonikon = ("Praise the Lord from the highest. Alleluia! AND " & TodayKinonikon).Trim
            ' Case values are evaluated at run time, so LeaveTakingPresentation.DayOfYear is
            ' compared with CalendarIndex like the literal days.
            Case LeaveTakingPresentation.DayOfYear, 236, 256, 330
                TodayKinonikon = DM_KinonikonTextBox.Text.Trim
                If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then TodayKinonikon = ("Praise the Lord from the highest. Alleluia! AND " & TodayKinonikon).Trim
            ' Day 86 uses the DM text only when TriodionIndex is 48 or 55; otherwise the earlier
            ' result stands.
            Case 86
                If TriodionIndex = 48 Or TriodionIndex = 55 Then
                    TodayKinonikon = DM_KinonikonTextBox.Text.Trim
                End If
        End Select

        ' This select runs last, so class 1 replaces everything above with the Dt text, even if
        ' blank. Class 3 follows the M class 3 rule but uses the Dt text.
        Select Case T_ClassTextBox.Text
            Case 1
                TodayKinonikon = Dt_KinonikonTextBox.Text.Trim
            Case 3
                If Dt_KinonikonTextBox.Text.Trim.Length > 0 Then TodayKinonikon = Dt_KinonikonTextBox.Text.Trim
                If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then TodayKinonikon = ("Praise the Lord from the highest. Alleluia! AND " & TodayKinonikon).Trim
        End Select
        LineEntry(Liturgy_Face, "KINONIKON: ", TodayKinonikon, True, True, "Left")
    End Sub


End Class

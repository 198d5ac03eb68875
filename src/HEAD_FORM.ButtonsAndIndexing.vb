' Builds the text shown in the form's viewer controls and the liturgical fields for the selected
' date. Each button handler reads paired text boxes and passes a heading and a body to
' LineEntryViewer, one entry at a time. The last argument is False for the first entry of a group
' and True for the entries after it. CALCULATE_CHECKERBOARD runs the indexing routines, which read
' the shared CalendarIndex, TriodionIndex and DatePicker values and write GOLiturgy,
' GoFast_Abstinence and GOIsozikon. Each routine sets a default, then applies a fixed-date Select
' on CalendarIndex, then a TriodionIndex Select whose assignments override the earlier ones, so
' CalendarIndex and TriodionIndex must be current before it runs.
Partial Public Class HEAD_FORM
    Inherits System.Windows.Forms.Form

#Region "VIEWER CONTROL"
    ''' <summary>
    ''' Picks one of three layouts based on which of the two note boxes hold text after trimming. If
    ''' both are filled, they become two entries: the Field3 text under the ParseTriodion heading,
    ''' then the blessings text under a separator line. If only one is filled, that text goes alone
    ''' under the ParseTriodion heading. If both are empty, nothing is written. NotesViewer is not
    ''' cleared here.
    ''' </summary>
    Private Sub NotesTBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesTBtn.Click

        ' VB's And evaluates both sides. Both sides only read Text, so the lack of
        ' short-circuiting has no effect here.
        If DT_Field3TextBox.Text.Trim.Length > 0 And
        T_Special_BlessingsTextBox.Text.Trim.Length > 0 Then

            LineEntryViewer(NotesViewer, ParseTriodion,
                            DT_Field3TextBox.Text.Trim, False)

            ' StrDup(50, "_") gives a line of 50 underscores, used as the heading of the second
            ' entry so it stands apart from the first.
            LineEntryViewer(NotesViewer, StrDup(50, "_"),
                            T_Special_BlessingsTextBox.Text.Trim, True)

        ElseIf DT_Field3TextBox.Text.Trim.Length > 0 And
        T_Special_BlessingsTextBox.Text.Trim.Length < 1 Then

            LineEntryViewer(NotesViewer, ParseTriodion,
                            DT_Field3TextBox.Text.Trim, False)

        ElseIf DT_Field3TextBox.Text.Trim.Length < 1 And
        T_Special_BlessingsTextBox.Text.Trim.Length > 0 Then

            ' The blessings text takes the ParseTriodion heading and the False flag because it is
            ' the only entry in this case.
            LineEntryViewer(NotesViewer, ParseTriodion,
                            T_Special_BlessingsTextBox.Text.Trim, False)

        End If

    End Sub

#End Region

#Region "FIRST TAB MENUS"

#Region "READINGS"

    ''' <summary>
    ''' Clears ReadingViewer and lists three readings. Each pairs an M_ reference box as the heading
    ''' with its DM_ text box as the body.
    ''' </summary>
    Private Sub ReadingMBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadingMBtn.Click
        ReadingViewer.Clear()

        'MATINAL GOSPEL
        LineEntryViewer(ReadingViewer, M_Orthros_GospelTextBox.Text.Trim,
                        DM_Field1TextBox.Text.Trim, False)
        ' True here and on the next call because these entries follow the first one in the same
        ' viewer.
        LineEntryViewer(ReadingViewer, M_Liturgy_EpistleTextBox.Text.Trim,
                        DM_Liturgy_EpistleTextBox.Text.Trim, True)
        LineEntryViewer(ReadingViewer, M_Liturgy_GospelTextBox.Text.Trim,
                        DM_Liturgy_GospelTextBox.Text.Trim, True)
    End Sub

    ''' <summary>
    ''' Same layout as ReadingMBtn_Click, using the T_ reference boxes and the Dt_ text boxes.
    ''' </summary>
    Private Sub ReadingTBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadingTBtn.Click
        ReadingViewer.Clear()

        LineEntryViewer(ReadingViewer, T_Orthros_GospelTextBox.Text.Trim,
                        Dt_Field1TextBox.Text.Trim, False)
        LineEntryViewer(ReadingViewer, T_Liturgy_EpistleTextBox.Text.Trim,
                        Dt_Liturgy_EpistleTextBox.Text.Trim, True)
        LineEntryViewer(ReadingViewer, T_Liturgy_GospelTextBox.Text.Trim,
                        Dt_Liturgy_GospelTextBox.Text.Trim, True)
    End Sub

    ''' <summary>
    ''' Only one entry, so it carries the False flag used for the first entry of a group.
    ''' </summary>
    Private Sub ReadingACBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadingACBtn.Click
        ReadingViewer.Clear()

        'ACATHIST
        LineEntryViewer(ReadingViewer, AC_Liturgy_GospelTextBox.Text.Trim,
                        AC_Gospel_TextTextBox.Text.Trim, False)
    End Sub

    ''' <summary>
    ''' Clears ReadingViewer first, so on any day other than Sunday the viewer is left empty.
    ''' </summary>
    Private Sub ReadingSSBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadingSSBtn.Click
        ReadingViewer.Clear()

        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then

            LineEntryViewer(ReadingViewer, SSUN_Liturgy_EpistleTextBox.Text.Trim,
                            DSS_Liturgy_EpistleTextBox.Text.Trim, False)
            LineEntryViewer(ReadingViewer, SSUN_Liturgy_GospelTextBox.Text.Trim,
                            DSS_Liturgy_GospelTextBox.Text.Trim, True)

        End If
    End Sub

    ''' <summary>
    ''' Fills the viewer only when the selected date is a Saturday; on other days it stays cleared.
    ''' </summary>
    Private Sub ReadingSTBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadingSTBtn.Click
        ReadingViewer.Clear()

        If DatePicker.Value.DayOfWeek = DayOfWeek.Saturday Then

            LineEntryViewer(ReadingViewer, SSAT_Liturgy_EpistleTextBox.Text.Trim,
                           DSt_Liturgy_EpistleTextBox.Text.Trim, False)
            LineEntryViewer(ReadingViewer, SSAT_Liturgy_GospelTextBox.Text.Trim,
                            DSt_Liturgy_GospelTextBox.Text.Trim, True)

        End If
    End Sub

    ''' <summary>
    ''' Writes the single Orthros gospel entry only on a Sunday; on other days ReadingViewer ends up
    ''' empty.
    ''' </summary>
    Private Sub ReadingEOBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadingEOBtn.Click
        ReadingViewer.Clear()

        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then

            LineEntryViewer(ReadingViewer, EO_Orthros_GospelTextBox.Text.Trim,
           EO_Orthros_Gospel_TextTextBox.Text.Trim, False)

        End If
    End Sub

    ''' <summary>
    ''' Clears ReadingViewer and lists the epistle and then the gospel. Each D_ reference box is
    ''' paired with its DD_ text box.
    ''' </summary>
    Private Sub ReadingDBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadingDBtn.Click
        ReadingViewer.Clear()

        'DIVINE LITURGY
        LineEntryViewer(ReadingViewer, D_Liturgy_EpistleTextBox.Text.Trim,
                        DD_Liturgy_EpistleTextBox.Text.Trim, False)
        LineEntryViewer(ReadingViewer, D_Liturgy_GospelTextBox.Text.Trim,
                        DD_Liturgy_GospelTextBox.Text.Trim, True)
    End Sub

#End Region

#Region "SCRIPTURES"

    ''' <summary>
    ''' Adds nine entries with fixed headings and bodies taken from MvReading1TextBox through
    ''' MvReading9TextBox. Unlike the reading handlers, this does not call Clear, so the entries are
    ''' added after whatever ScriptureViewer already shows.
    ''' </summary>
    Private Sub ScriptureMBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScriptureMBtn.Click


        ' False only on the first of the nine calls; the rest pass True.
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY first READING",
                        MvReading1TextBox.Text.Trim, False)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY second READING",
                        MvReading2TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY third READING",
                        MvReading3TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY fourth READING",
                        MvReading4TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY fifth READING",
                        MvReading5TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY sixth READING",
                        MvReading6TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY seventh READING",
                        MvReading7TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY eight READING",
                        MvReading8TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY ninth READING",
                        MvReading9TextBox.Text.Trim, True)

    End Sub

    ''' <summary>
    ''' Same nine-entry sequence as ScriptureMBtn_Click, with bodies from TvReading1TextBox through
    ''' TvReading9TextBox and no Clear beforehand.
    ''' </summary>
    Private Sub ScriptureTBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScriptureTBtn.Click


        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY first READING",
                        TvReading1TextBox.Text.Trim, False)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY second READING",
                        TvReading2TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY third READING",
                        TvReading3TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY fourth READING",
                        TvReading4TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY fifth READING",
                        TvReading5TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY sixth READING",
                        TvReading6TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY seventh READING",
                        TvReading7TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY eight READING",
                        TvReading8TextBox.Text.Trim, True)
        LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY ninth READING",
                        TvReading9TextBox.Text.Trim, True)

    End Sub

    ''' <summary>
    ''' Writes the nine SSnReading entries only when DatePicker is on a Sunday. On other days it
    ''' does nothing and the viewer keeps its contents.
    ''' </summary>
    Private Sub ScriptureSSBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScriptureSSBtn.Click


        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then

            LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY first READING",
                        SSnReading1TextBox.Text.Trim, False)
            LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY second READING",
                        SSnReading2TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY third READING",
                        SSnReading3TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY fourth READING",
                        SSnReading4TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY fifth READING",
                        SSnReading5TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY sixth READING",
                        SSnReading6TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY seventh READING",
                        SSnReading7TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY eight READING",
                        SSnReading8TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SUNDAY ninth READING",
                        SSnReading9TextBox.Text.Trim, True)

        End If
    End Sub

    ''' <summary>
    ''' Saturday-only counterpart of ScriptureSSBtn_Click, reading SStReading1TextBox through
    ''' SStReading9TextBox under SATURDAY headings.
    ''' </summary>
    Private Sub ScriptureSTBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScriptureSTBtn.Click

        If DatePicker.Value.DayOfWeek = DayOfWeek.Saturday Then

            LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY first READING",
                        SStReading1TextBox.Text.Trim, False)
            LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY second READING",
                            SStReading2TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY third READING",
                            SStReading3TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY fourth READING",
                            SStReading4TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY fifth READING",
                            SStReading5TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY sixth READING",
                            SStReading6TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY seventh READING",
                            SStReading7TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY eight READING",
                            SStReading8TextBox.Text.Trim, True)
            LineEntryViewer(ScriptureViewer, "SPECIAL SATURDAY ninth READING",
                            SStReading9TextBox.Text.Trim, True)

        End If

    End Sub

#End Region

#Region "TRIODION CYCLE"

    ''' <summary>
    ''' Runs every indexing step for the current date.
    ''' </summary>
    Private Sub CALCULATE_CHECKERBOARD()

        ' DIVINE_LITURGY_INDEXING, FASTandABSTINENCE_INDEXING and ISOZIKON_INDEXING each write
        ' only their own control, so their order among themselves does not change their output.
        DIVINE_LITURGY_INDEXING()
        FASTandABSTINENCE_INDEXING()
        ISOZIKON_INDEXING()
        HIRMOS_INDEXING()
        APOLYSIS_INDEXING()

    End Sub

#Region "DIVINE LITURGY INDEXING"

    ''' <summary>
    ''' Sets GOLiturgy in three stages: a default, then fixed-date cases, then TriodionIndex cases.
    ''' A later stage overrides an earlier one only where it assigns.
    ''' </summary>
    Private Sub DIVINE_LITURGY_INDEXING()
        ' Default for any day that no case below changes.
        GOLiturgy.Text = "Liturgy Of St. John Chrysostom"
        ' Select Case takes the first matching case. Days not listed keep the Chrysostom default.
        Select Case CalendarIndex
            'JANUARY
            Case 1
                GOLiturgy.Text = "Liturgy Of St. Basil"

            Case 5, 359
                ' The Basil vespers text applies only on a weekday. For example, CalendarIndex 5
                ' on a Wednesday gives "Vespers-Liturgy Of St. Basil", while on a Saturday the
                ' default stays.
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Saturday And
                DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then

                    GOLiturgy.Text = "Vespers-Liturgy Of St. Basil"
                End If

            Case 6, 360
                ' Applies only on Sunday or Monday; any other weekday keeps the default.
                If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Or DatePicker.Value.DayOfWeek = DayOfWeek.Monday Then
                    GOLiturgy.Text = "Liturgy Of St. Basil"
                End If

        End Select

        ' Runs after the calendar Select, so a matching TriodionIndex case overrides its result.
        ' CalendarIndex 85 is excluded from most cases below, which lets the date's own text
        ' stand.
        Select Case TriodionIndex

            Case 24, 26
                ' Besides 85, CalendarIndex 30, 32 and 33 also keep the earlier text for
                ' TriodionIndex 24 and 26.
                If CalendarIndex <> 30 And CalendarIndex <> 32 And CalendarIndex <> 33 And CalendarIndex <> 85 Then
                    GOLiturgy.Text = "Liturgy Of the Presanctified Gifts"
                End If

            Case 29 To 33, 36 To 40, 43 To 47, 50 To 54, 57 To 61, 64 To 68,
            71 To 73
                ' For example, TriodionIndex 30 with CalendarIndex 50 gives Presanctified Gifts.
                ' With CalendarIndex 85 or 33, the value set earlier stays.
                If CalendarIndex <> 33 And CalendarIndex <> 85 Then
                    GOLiturgy.Text = "Liturgy Of the Presanctified Gifts"
                End If

            ' These five TriodionIndex values switch to St. Basil unless CalendarIndex is 85.
            Case 35, 42, 49, 56, 63
                If CalendarIndex <> 85 Then
                    GOLiturgy.Text = "Liturgy Of St. Basil"
                End If

            ' TriodionIndex 74 to 76 always replace the text. When CalendarIndex is 85, the
            ' Annunciation wording is added.
            Case 74
                If CalendarIndex = 85 Then
                    GOLiturgy.Text = "HOLY THURSDAY and the Celebration of the ANNUNCIATION"
                Else
                    GOLiturgy.Text = "HOLY THURSDAY"
                End If

            Case 75
                If CalendarIndex = 85 Then
                    GOLiturgy.Text = "HOLY FRIDAY and the Celebration of the ANNUNCIATION"
                Else
                    GOLiturgy.Text = "HOLY FRIDAY"
                End If

            Case 76
                If CalendarIndex = 85 Then
                    GOLiturgy.Text = "HOLY SATURDAY and the Celebration of the ANNUNCIATION"
                Else
                    GOLiturgy.Text = "HOLY SATURDAY"
                End If
        End Select
    End Sub

#End Region

#Region "FAST AND ABSTINENCE INDEXING"

    ''' <summary>
    ''' Computes a fast level shown in GoFast_Abstinence as a digit from "1" to "5". It starts with
    ''' a weekday rule, then fixed-date cases, then TriodionIndex cases, and the last assignment
    ''' wins.
    ''' </summary>
    Private Sub FASTandABSTINENCE_INDEXING()
        ' Default level for days that no rule below raises.
        GoFast_Abstinence.Text = "1"

        If DatePicker.Value.DayOfWeek = DayOfWeek.Wednesday Or
        DatePicker.Value.DayOfWeek = DayOfWeek.Friday Then

            ' Val reads the leading number of the text and gives 0 for text that does not start
            ' with one, so an empty or non-numeric class keeps "1". A class of "3" on a Wednesday
            ' gives "2".
            If Val(M_ClassTextBox.Text) > 2 Then

                GoFast_Abstinence.Text = "2"

            End If
        End If

        ' These cases override the weekday rule above. For example, a Friday with CalendarIndex 1
        ' returns to "1" even if the class rule set "2".
        Select Case CalendarIndex

            Case 169 To 180, 214 To 218, 220 To 227, 345 To 356

                GoFast_Abstinence.Text = "2"

            Case 1 To 2, 361 To 366

                GoFast_Abstinence.Text = "1"

            Case 242, 258
                ' CalendarIndex 242 or 258 gives "5" on a weekday and "2" on a Saturday or Sunday.
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Saturday And
                DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then

                    GoFast_Abstinence.Text = "5"

                Else
                    GoFast_Abstinence.Text = "2"
                End If
            Case 5

                ' CalendarIndex 5 gives "3" on a weekday and drops to "1" at the weekend.
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Saturday And
                DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then
                    GoFast_Abstinence.Text = "3"

                Else
                    GoFast_Abstinence.Text = "1"

                End If
            Case 359

                ' Same weekday test as CalendarIndex 5, but the weekend value here is "2".
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Saturday And
                DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then
                    GoFast_Abstinence.Text = "3"

                Else
                    GoFast_Abstinence.Text = "2"

                End If


            Case 3 To 4
                ' Only a Friday raises these two days to "3"; any other day is set to "1", even a
                ' Wednesday that the class rule raised.
                If DatePicker.Value.DayOfWeek = DayOfWeek.Friday Then
                    GoFast_Abstinence.Text = "3"

                Else
                    GoFast_Abstinence.Text = "1"

                End If

            Case 357 To 358
                ' Friday gives "3"; every other day is set to "2".
                If DatePicker.Value.DayOfWeek = DayOfWeek.Friday Then
                    GoFast_Abstinence.Text = "3"

                Else
                    GoFast_Abstinence.Text = "2"

                End If


        End Select

        ' Evaluated last, so any matching TriodionIndex value overrides both the weekday rule and
        ' the calendar cases.
        Select Case TriodionIndex

            ' The ranges in this Select do not overlap, so each TriodionIndex value reaches at
            ' most one assignment.
            Case 22 To 23, 25, 27 To 28, 34 To 35, 41 To 42, 48 To 49, 55 To 56,
            62 To 63, 69 To 70
                GoFast_Abstinence.Text = "2"


            Case 24, 26
                GoFast_Abstinence.Text = "5"

            Case 29 To 33, 36 To 40, 43 To 47, 50 To 54, 57 To 61, 64 To 68,
            71 To 76
                ' CalendarIndex 85 lowers these days from "3" to "2". For example, TriodionIndex
                ' 30 with CalendarIndex 85 gives "2", and with CalendarIndex 86 gives "3".
                If CalendarIndex = 85 Then
                    GoFast_Abstinence.Text = "2"
                Else
                    GoFast_Abstinence.Text = "3"
                End If


            ' Sets "1" for these ranges even when earlier rules raised the level. For example, a
            ' Friday with class 3 and TriodionIndex 90 ends at "1".
            Case 7 To 13, 85 To 115, 126 To 132
                GoFast_Abstinence.Text = "1"

            Case 77 To 83
                ' TriodionIndex 77 to 83 get "4", whatever the weekday or date.
                GoFast_Abstinence.Text = "4"

        End Select
    End Sub

#End Region

#Region "ISOZIKON INDEXING"

    ''' <summary>
    ''' Builds the verse and refrain text for GOIsozikon from two local strings, each replaced in
    ''' turn by a default, a Sunday rule, a fixed-date Select and a TriodionIndex Select.
    ''' </summary>
    Private Sub ISOZIKON_INDEXING()

        ' Default verse, kept unless a case below assigns IsozikonVerse.
        Dim IsozikonVerse As String = "Come Let us worship And bow " _
        & "down before Christ."
        ' Weekday default refrain, replaced on Sunday just below.
        Dim IsozikonRefrain As String = "O Son Of God, who are wonderful " _
        & "In your saints, save us who sing To You. Alleluia!"

        ' The Sunday refrain is set before the fixed-date Select. Cases that assign IsozikonRefrain
        ' without a day check, such as 8 To 13, replace it even on a Sunday.
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then

            IsozikonRefrain = "O Son Of God, who are risen from " _
        & "the dead, save us who sing To You. Alleluia!"

        End If

        ' Select Case takes the first matching case. The order of Case 33, the
        ' LeaveTakingPresentation cases and Case 85 therefore decides which one a given
        ' CalendarIndex reaches.
        Select Case CalendarIndex

            ' These days replace both the verse and the refrain. Days 8 to 13 below replace only
            ' the refrain and keep the default verse.
            Case 6, 7, 14
                IsozikonVerse = "Blessed Is He who comes In the name Of the Lord. " _
                & "The Lord Is God And He has " _
                & "appeared To us."
                IsozikonRefrain = "O Son Of God who were baptized by John In " _
                & "the Jordan river, save us who sing " _
                & "to You: Alleluia!"

            Case 8 To 13
                IsozikonRefrain = "O Son Of God who were baptized by John In " _
               & "the Jordan river, save us who sing " _
               & "to You: Alleluia!"

            ' Days 219 and 226 set their own verse. Days 220 to 225 between them change only the
            ' refrain.
            Case 219, 226
                IsozikonVerse = "Tabor and Hermon rejoice in Your name."
                IsozikonRefrain = "O Son of God, who were transfigured on Mount " _
                & "Tabor, save us who sing to You: Alleluia!"

            Case 220 To 225
                IsozikonRefrain = "O Son of God, who were transfigured on Mount " _
                 & "Tabor, save us who sing to You: Alleluia!"


            ' Same split as the other ranges: the first and last days replace the verse, and the
            ' days between replace only the refrain.
            Case 258, 265
                IsozikonVerse = "Extol the Lord our God and worship at His " _
                & "footstool for He is holy."
                IsozikonRefrain = "O Son of God who were crucified in the flesh, " _
               & "save us who sing to You: Alleluia!"

            Case 259 To 264
                IsozikonRefrain = "O Son of God who were crucified in the flesh, " _
               & "save us who sing to You: Alleluia!"

            ' Days 360, 361 and 366 use the long verse; 362 to 365 keep the default verse with the
            ' same refrain.
            Case 360, 361, 366
                IsozikonVerse = "From the womb before the morning " _
                & "star, I begot You. The Lord has sworn " _
                & "and will not change His mind: 'You are a priest " _
                & "forever, according to the order of Melchizedek.'"
                IsozikonRefrain = "O Son Of God, who were " _
                & "born from the Virgin, save us who sing " _
                & "to You: Alleluia!"

            Case 362 To 365
                IsozikonRefrain = "O Son Of God, who were " _
               & "born from the Virgin, save us who sing " _
               & "to You: Alleluia!"

            ' Listed before the LeaveTakingPresentation case, so if that DayOfYear were 33, this
            ' case would take the day.
            Case 33
                IsozikonVerse = "The Lord has made his Salvation " _
                & "known in the sight of all the nations."
                IsozikonRefrain = "O Son of God, who were carried in the arms of Simeon " _
                & "the Just, save us who sing to you: Alleluia!"

            ' The case value comes from LeaveTakingPresentation.DayOfYear when the Select runs.
            ' The verse is set on any weekday, but the refrain only off Sunday, so a Sunday keeps
            ' the risen refrain.
            Case LeaveTakingPresentation.DayOfYear
                IsozikonVerse = "The Lord has made his Salvation " _
                & "known in the sight of all the nations."
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then

                    IsozikonRefrain = "O Son of God, who were carried in the arms of Simeon " _
                    & "the Just, save us who sing to you: Alleluia!"

                End If

            ' Covers the days from 34 up to the day before LeaveTakingPresentation. If that
            ' DayOfYear is 34 or less, the range is empty and matches nothing. If it is above 85,
            ' the range also covers 85, and Case 85 below is not reached for that day.
            Case 34 To LeaveTakingPresentation.DayOfYear - 1
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then

                    IsozikonRefrain = "O Son of God, who were carried in the arms of Simeon " _
                    & "the Just, save us who sing to you: Alleluia!"

                End If

            ' The verse changes on any day, but on a Sunday the refrain keeps the risen wording
            ' set earlier.
            Case 85
                IsozikonVerse = "Proclaim from day to day the salvation of our Lord."
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then

                    IsozikonRefrain = "O Son of God who were incarnate from the Virgin, " _
                    & "save us who sing To You: Alleluia!"

                End If

        End Select

        ' This Select runs after the fixed-date one, so a TriodionIndex case replaces whatever it
        ' assigns. A case that sets only IsozikonRefrain, such as 117 To 123, keeps the IsozikonVerse chosen
        ' above.
        Select Case TriodionIndex

            ' Resets the verse to the default wording, overriding any fixed-date verse on the same
            ' day, and uses the Sunday refrain regardless of weekday.
            Case 69

                IsozikonVerse = "Come let us worship and bow down before Christ."

                IsozikonRefrain = "O Son of God, who are risen from the dead, " _
                & "save us who sing to You: Alleluia!"

            Case 70

                IsozikonVerse = "Blessed is He who comes in the name of the Lord; " _
                & "the Lord is God and He has appeared to us."

                IsozikonRefrain = "O Son of God who are risen from the dead, save us " _
                & "who sing to You: Alleluia!"

            ' Both strings are replaced on every day in these ranges, so the weekday plays no part
            ' here.
            Case 77 To 83, 85 To 115

                IsozikonVerse = "In your assemblies bless the Lord. " _
                & "From the springs of Israel."

                IsozikonRefrain = "O Son of God who are risen from the dead, " _
                    & "save us who sing to You: Alleluia!"

            ' Sits between the two ranges of the previous case, giving this single day its own
            ' verse and refrain.
            Case 84
                IsozikonVerse = "Praise the Lord, O Jerusalem. " _
               & "Give glory to your God, O Zion."

                IsozikonRefrain = "O Son of God who joined the Disciples while the " _
                    & "doors were closed, save us who sing to You: Alleluia!"

            Case 116, 124

                IsozikonVerse = "God ascended amid shouts of joy; the Lord, amid trumpet blasts."

                IsozikonRefrain = "O Son of God who ascended in glory to heavens, " _
                    & "save us who sing to You: Alleluia!"

            Case 117 To 123

                ' Only the refrain changes, and only off Sunday. For example, a Tuesday at
                ' TriodionIndex 118 gets the ascension refrain with whatever verse the earlier
                ' steps chose.
                If DatePicker.Value.DayOfWeek <> DayOfWeek.Sunday Then

                    IsozikonRefrain = "O Son of God who ascended in glory to heavens, " _
                    & "save us who sing to You: Alleluia!"

                End If

            ' Sets both strings for TriodionIndex 126 and 127 whatever the weekday.
            Case 126, 127

                IsozikonVerse = "Ascend O Lord in Your might; we sing and " _
                & "give praise to Your power."

                IsozikonRefrain = "O Good Consoler, save us who sing to You, " _
                & "save us who sing to You: Alleluia!"

            ' Replaces both strings for this one TriodionIndex value, overriding any fixed-date
            ' choice.
            Case 137

                IsozikonVerse = "Extol the Lord our God and worship at " _
                & "His footstool for He is holy."


                IsozikonRefrain = "O Son of God, Heavenly Bread, save us " _
                & "who sing to You: Alleluia!"

        End Select

        ' Each part is trimmed and joined with a single space. For example, the defaults give
        ' "Come Let us worship And bow down before Christ. O Son Of God, who are wonderful In your
        ' saints, save us who sing To You. Alleluia!"
        GOIsozikon.Text = IsozikonVerse.Trim & " " & IsozikonRefrain.Trim

    End Sub


#End Region

#End Region

#End Region
End Class

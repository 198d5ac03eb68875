' Builds the day's typicon text in the Liturgy_Face rich text box, prints it, moves the date
' picker, and exports a whole year's calendar to an Excel workbook. The post-communion and
' special-instruction blocks choose their text from CalendarIndex, TriodionIndex or a checkerboard
' code, then pass it to LineEntry, which writes a red uppercase title and a black body aligned
' through ScreenAlign. COLOR_PAGES sets the header colour and the cross and octave markers. The
' export walks the year one day at a time through MyExcelRoutine, and the FeastSetting helpers
' format column 4 of one sheet row.
Partial Public Class HEAD_FORM
    Inherits System.Windows.Forms.Form

    Private Sub ADD_TODAY_POSTC()
        'POSTCOMMUNION FUNCTION
        Dim Postc As String = _
    "We have seen the true Light, we have received the heavenly Spirit, we have found the true faith, worshipping the undivided Trinity who has saved us."

        ' PostcTitle starts empty, so when neither index matches, the default hymn is written
        ' under a bare "POST-COMMUNION: " title.
        Dim PostcTitle As String = ""
        Select Case CalendarIndex
            Case 1, 6, 7, 219, 258, 360, 361
                PostcTitle = M_Troparion1TextBox.Text.Trim
                Postc = DM_Troparion1TextBox.Text.Trim

            Case 14, 226, 265, 366
                PostcTitle = M_Troparion1TextBox.Text.Trim
                Postc = DM_Troparion1TextBox.Text.Trim

        End Select

        ' This select runs after the calendar select, so a matching TriodionIndex overrides a
        ' calendar match: CalendarIndex 1 with TriodionIndex 80 ends with the Paschal troparion.
        Select Case TriodionIndex
            Case 49, 69, 70
                PostcTitle = T_Troparion1TextBox.Text.Trim
                Postc = Dt_Troparion1TextBox.Text.Trim


            ' Every index from 77 through 115 inclusive uses this fixed Paschal text and ignores
            ' the text boxes.
            Case 77 To 115
                PostcTitle = "Troparion of Pascha (Tone 5)"
                Postc = "Christ is risen from the dead, and by his death he has trampled upon death, and has given life to those who were in the tombs."

            Case 74, 76
                PostcTitle = T_Troparion2TextBox.Text.Trim
                Postc = Dt_Troparion2TextBox.Text.Trim

            Case 116 To 126
                PostcTitle = T_Troparion1TextBox.Text.Trim
                Postc = Dt_Troparion1TextBox.Text.Trim

        End Select

        ' The title and text go on the same line, after a blank line, left aligned.
        LineEntry(Liturgy_Face, "POST-COMMUNION: " & PostcTitle, Postc, True, True, "Left")
    End Sub

    ''' <summary>
    ''' The code is trimmed and uppercased before matching, so " tm" matches "TM"; any other code,
    ''' including empty, adds nothing. Single sources share the title's line and are left aligned,
    ''' while the combined TM and TS cases put two blocks on separate lines under a centred title.
    ''' </summary>
    Private Sub ADD_TODAY_SPECIAL()
        'Special Worksheet Blessing

        Select Case CheckerBoard_Special.Text.Trim.ToUpper
            Case "M"
                LineEntry(Liturgy_Face, "SPECIAL INSTRUCTION: ", M_Special_BlessingsTextBox.Text, True, True, "Left")

            Case "T"
                LineEntry(Liturgy_Face, "SPECIAL INSTRUCTION: ", T_Special_BlessingsTextBox.Text, True, True, "Left")

            Case "TM"
                LineEntry(Liturgy_Face, "SPECIAL INSTRUCTION: ",
                          T_Special_BlessingsTextBox.Text & vbNewLine & M_Special_BlessingsTextBox.Text, True, False, "Center")

            Case "TS"
                LineEntry(Liturgy_Face, "SPECIAL INSTRUCTION: ",
                          T_Special_BlessingsTextBox.Text & vbNewLine & SSAT_ApolysisTextBox.Text, True, False, "Center")

        End Select
    End Sub

    Private Sub COLOR_PAGES()
        ' The header is reset to black first, so red from an earlier day does not carry over when
        ' the class fields no longer call for it.
        CalendarMiddleBox.ForeColor = System.Drawing.Color.Black

        Select Case TriodionIndex
            Case 69, 70, 74 To 84, 101, 115 To 124, 126 To 132
                ' Ranges include both ends, so 74 To 84 marks eleven days.
                TriodionCross.Text = "†"

        End Select

        'CALENDAR OCTAVE MARKER
        If CalendarIndex > 32 And CalendarIndex < 41 Then
            ' This applies only to calendar indexes 33 to 40: with
            ' LeaveTakingPresentation.DayOfYear at 37, index 38 clears the marker and index 37
            ' keeps it.
            If CalendarIndex > LeaveTakingPresentation.DayOfYear Then
                OctaveMarker.Text = ""
            End If
        End If

        ' Val gives 0 for blank or non-numeric text, so empty class fields never turn the header
        ' red.
        If Val(CheckerBoard_Triodion_Class.Text) = 1 Or _
        Val(CheckerBoard_Menaion_Class.Text) = 1 Or _
        Val(CheckerBoard_Menaion_Class.Text) = 2 Then
            CalendarMiddleBox.ForeColor = System.Drawing.Color.Red
        End If

    End Sub

    'ADD LINE FUNCTION
    Private Sub AppendText(ByVal MyScreen As RichTextBox, ByVal RtrndTxtBx As String, ByVal ColorCode As Integer, ByVal FontCase As Integer, ByVal FirstLine As Integer)

        'ONLY PASS TEXT FROM SPREADSHEET IF IT EXIST, I.E. NO CARETS
        If RtrndTxtBx.Trim.Length > 0 Then
            ' Reached only when the trimmed text is non-empty, so whitespace-only input adds
            ' nothing, not even the newline.
            If FontCase = 1 Then RtrndTxtBx = RtrndTxtBx.ToUpper

            With MyScreen
                ' A FirstLine value of 1 suppresses the leading newline; any other value starts a
                ' new line.
                If FirstLine <> 1 Then .AppendText(vbNewLine)

                ' SelectionColor set at the end of the box applies to the text appended right
                ' after it, so each piece keeps its own colour.
                If ColorCode = 1 Then
                    .SelectionColor = System.Drawing.Color.Red
                    .AppendText(RtrndTxtBx.Trim) 'NO EXTRA SPACE BEFORE CHANT/BRIEF
                Else
                    .SelectionColor = System.Drawing.Color.Black
                    .AppendText(RtrndTxtBx.Trim)
                End If
            End With

        End If

    End Sub
    ''' <summary>
    ''' Replace is case-sensitive and removes "Final" anywhere in the title, not just as a whole
    ''' word.
    ''' </summary>
    Private Sub LineEntry(ByVal ScreenToUse As RichTextBox, ByVal Title As String, ByVal Body As String, ByVal SameLine As Boolean, ByVal PrecedingLine As Boolean, ByVal TextPosition As String)
        'SAME LINE HAS THE TITLE IN THE SAME LINE WITH THE TEMPORAL TEXT, PRECEDING LINE ADDS WHITE SPACE IN FRONT OF TITLE
        Title = Title.Replace("Final", "") 'Remove the word Final in EOT Name

        ' Nothing is written only when both title and body are blank; a title with an empty body
        ' still gets a line.
        If Body.Trim.Length > 0 Or Title.Trim.Length > 0 Then
            Dim SpaceLine As String = ""
            If PrecedingLine = True Then SpaceLine = vbNewLine

            With ScreenToUse
                ' A new line is always started, so PrecedingLine adds a second break that shows as
                ' a blank line above the title.
                ScreenToUse.AppendText(vbNewLine)

                .SelectionColor = System.Drawing.Color.Red
                Call ScreenAlign(ScreenToUse, TextPosition)
                .AppendText(SpaceLine & Title.Trim.ToUpper)

                'START WITH TEMPORAL LINE BODY

                .SelectionColor = System.Drawing.Color.Black
                Call ScreenAlign(ScreenToUse, TextPosition)
                ' With SameLine the body follows the title after one space; an empty body then
                ' leaves only that space.
                If SameLine = False Then
                    .AppendText(vbNewLine & Body.Trim)
                    Call ScreenAlign(ScreenToUse, TextPosition)

                Else
                    .AppendText(" " & Body.Trim)
                    Call ScreenAlign(ScreenToUse, TextPosition)

                End If
            End With

        End If
    End Sub

    ''' <summary>
    ''' Indexes 1 to 76 give TRIODION; every other value, including 0 or negatives, gives
    ''' PENTECOSTARION.
    ''' </summary>
    Public Function ParseTriodion() As String
        'This function sets the book to use when specifying which triodion to use
        Select Case TriodionIndex
            Case 1 To 76
                ParseTriodion = "TRIODION"
            Case Else 'After Pascha, EOT change to Pascha
                ParseTriodion = "PENTECOSTARION"
        End Select
    End Function

    ''' <summary>
    ''' The match ignores case, and any value other than CENTER or RIGHT, including "Left" or an
    ''' empty string, gives left alignment for the paragraph at the insertion point.
    ''' </summary>
    Private Sub ScreenAlign(ByVal Scrn As RichTextBox, ByVal Pos As String)
        Select Case Pos.ToUpper
            Case "CENTER"
                With Scrn
                    .SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Center
                End With

            Case "RIGHT"
                With Scrn
                    .SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Right
                End With

            Case Else
                With Scrn
                    .SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Left
                End With

        End Select

    End Sub
    Private Sub PlusOneDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusOneDay.Click
        DatePicker.Value = DateAdd("d", +1, DatePicker.Value)
    End Sub
    Private Sub MinusOneDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinusOneDay.Click
        DatePicker.Value = DateAdd("d", -1, DatePicker.Value)
    End Sub
    Private Sub PlusOneWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusOneWeek.Click
        DatePicker.Value = DateAdd("d", +7, DatePicker.Value)
    End Sub
    Private Sub MinusOneWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinusOneWeek.Click
        DatePicker.Value = DateAdd("d", -7, DatePicker.Value)
    End Sub

    Private Sub PlusOneYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlusOneYear.Click
        ' Stepping a year from 29 February lands on 28 February, because DateAdd clamps to the
        ' last valid day of the month.
        DatePicker.Value = DateAdd("yyyy", +1, DatePicker.Value)
    End Sub
    Private Sub MinusOneYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinusOneYear.Click
        DatePicker.Value = DateAdd("yyyy", -1, DatePicker.Value)
    End Sub

    Private Sub PRINTtypiconBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTtypiconBTN.Click

        ' The caret is moved to the end so the footer formatting below applies to the appended
        ' text rather than to any selected text.
        Me.Liturgy_Face.SelectionStart = Me.Liturgy_Face.Text.Length 'End of the text
        Me.Liturgy_Face.SelectionLength = 0 'No highlights

        'Add End of the typicon line
        With Me.Liturgy_Face
            .SelectionAlignment = HorizontalAlignment.Center
            .SelectionColor = System.Drawing.Color.Gray
            ' The later colour assignment wins, so the footer is written in black.
            .SelectionColor = System.Drawing.Color.Black
            .SelectionFont = New Font("Arial", 12, FontStyle.Bold)
            .AppendText(vbNewLine & vbNewLine & "END OF SUGGESTED TYPICON FOR " & Me.DatePicker.Value.ToLongDateString() & vbNewLine)

        End With

        Me.Liturgy_Face.PrintRichTextContents()


        ' The date is moved a day ahead and then back, ending on the same date after two changes
        ' of value.
        DatePicker.Value = DateAdd(DateInterval.Day, +1, DatePicker.Value)

        DatePicker.Value = DateAdd(DateInterval.Day, -1, DatePicker.Value)

    End Sub

    Private Sub MakeExcelFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakeExcelFile.Click
        'Convert the whole calendar for the chosen year to Excel

        'Set the date to Jan 1st to the applicable year
        Dim CurrentYear As Integer = DatePicker.Value.Year
        ' The starting date is kept so it can be restored once the loop has walked the year.
        Dim PresentDate As Date = DatePicker.Value
        ' CDate reads this string by the current culture, but 1/1 is the same date under both
        ' month/day and day/month orders.
        DatePicker.Value = CDate("1/1/" & CurrentYear)

        Dim I As Integer = DatePicker.Value.DayOfYear
        ProgressBar.Show()
        ProgressBar.Maximum = 366

        'Excel DIM
        Dim xlApp, xlBook, xlSheet
        ' Late binding through CreateObject needs Option Strict Off and a local Excel install.
        xlApp = CreateObject("Excel.Application")
        xlBook = xlApp.Workbooks.Add
        xlSheet = xlBook.Worksheets(1)
        xlSheet.cells.Font.Name = "Arial"

        Do
            ' Rows are offset by one, so 1 January goes to row 2 and 31 December to row 366, or
            ' 367 in a leap year.
            Call MyExcelRoutine(xlSheet, I + 1)
            DatePicker.Value = DateAdd("d", +1, DatePicker.Value)
            I = DatePicker.Value.DayOfYear
            ' DayOfYear tops out at 366, which matches the bar's Maximum; after the last step it
            ' becomes 1 of the next year and the loop ends.
            ProgressBar.Value = DatePicker.Value.DayOfYear

        Loop Until DatePicker.Value.Year <> CurrentYear

        ProgressBar.Hide()

        'Reset the date to restore original date value before operation
        DatePicker.Value = PresentDate

        ' If the folder dialog is cancelled, the workbook is never saved before Excel is closed.
        If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            xlBook.SaveAs(FolderBrowserDialog1.SelectedPath & "/CALENDAR" & CurrentYear & ".xlsx")

            MsgBox("Completed Transfering to Excel", MsgBoxStyle.OkOnly, "Operation Completed")
        End If
        xlApp.Quit()
    End Sub

    ''' <summary>
    ''' Formats only column 4 of row r; in Excel's default palette, colour index 3 is red and 1 is
    ''' black.
    ''' </summary>
    Private Sub FeastSetting1Class(ByVal oSheet, ByVal r)
        'BOLD, DARK RED Ffont
        oSheet.Cells(r, 4).Font.Bold = True
        oSheet.Cells(r, 4).Font.size = 11
        oSheet.Cells(r, 4).Font.colorindex = 3

    End Sub

    Private Sub FeastSetting2Class(ByVal oSheet, ByVal r)
        'NOT BOLD, DARK RED FONT
        oSheet.Cells(r, 4).Font.Bold = False
        oSheet.Cells(r, 4).Font.size = 11
        oSheet.Cells(r, 4).Font.colorindex = 3

    End Sub
    Private Sub FeastSetting3Class(ByVal oSheet, ByVal r)
        'BOLD, BLACK
        oSheet.Cells(r, 4).Font.Bold = True
        oSheet.Cells(r, 4).Font.size = 11
        oSheet.Cells(r, 4).Font.colorindex = 1

    End Sub
    Private Sub FeastSetting4Class(ByVal oSheet, ByVal r)
        'BOLD, BLACK, SMALLER FONT
        oSheet.Cells(r, 4).Font.Bold = True
        oSheet.Cells(r, 4).Font.size = 10
        oSheet.Cells(r, 4).Font.colorindex = 1
    End Sub

End Class

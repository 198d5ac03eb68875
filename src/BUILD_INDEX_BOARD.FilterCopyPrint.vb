' Drives the filtering, copy-and-paste and printing actions of a form that edits index-board
' entries shown in CheckerBoardDataGridView through CheckerBoardBindingSource1. A timer keeps a
' date label and a row counter in step with the current entry, and printing later reads that date
' label. The filter buttons turn menaion and triodion index ranges, a day-of-week choice, a class
' choice and a season radio button into a BindingSource filter expression. COPY stores the current
' entry's text boxes in the shared Copied fields, which PASTE, FILL and printing read, so COPY has
' to run before them for them to carry an entry. Printing builds one text in TextToPrint, and
' PrintPage then consumes that text page by page.
Partial Public Class BUILD_INDEX_BOARD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the calendar date for the menaion index on every tick, using the year picked on
    ''' HEAD_FORM. Indexes follow a 366-day scheme in which 60 falls on February 29 of a leap year,
    ''' so in a common year every index above 59 is moved back one day.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Year_ As Integer = HEAD_FORM.DatePicker.Value.Year
        Dim MenaionDate As New Date(Year_, 01, 01)
        Dim ind As Integer
        ' In a common year, index 61 gives ind 60, and January 1 plus 59 days is March 1. In a
        ' leap year, index 60 gives February 29 and index 61 gives March 1, so both year types
        ' agree from 61 on.
        If Not Date.IsLeapYear(Year_) And Val(CBMenaionQTextBox.Text) > 59 Then
            ind = CInt(Val(CBMenaionQTextBox.Text) - 1)
        Else
            ind = CInt(Val(CBMenaionQTextBox.Text))
        End If
        ' Index 1 yields January 1. An index of 0, or a blank box because Val gives 0, yields
        ' December 31 of the previous year.
        MenaionDate = MenaionDate.AddDays(ind - 1)
        ' Index 60 has no day in a common year, so the label is cleared. Otherwise the shifted
        ' arithmetic would show February 28, the same date as index 59.
        If Not Date.IsLeapYear(Year_) And Val(CBMenaionQTextBox.Text) = 60 Then
            DateOfMenaion.Text = ""
        Else
            DateOfMenaion.Text = MenaionDate.ToShortDateString
        End If
        ' Also mirrors the grid's visible row count, which changes whenever a filter is applied or
        ' removed.
        ToolStripTextBox1.Text = CStr(CheckerBoardDataGridView.RowCount)
    End Sub


    ''' <summary>
    ''' Builds CheckerBoardBindingSource1.Filter from up to two index ranges, the day-of-week combo,
    ''' the class combo and the season radio buttons. A blank or non-numeric range box reads as 0
    ''' through Val.
    ''' </summary>
    Private Sub Filterbtn_Click(sender As Object, e As EventArgs) Handles Filterbtn.Click
        Dim F1 As Integer = CInt(Val(FROMm.Text))
        Dim T1 As Integer = CInt(Val(TOm.Text))
        Dim F2 As Integer = CInt(Val(FROMt.Text))
        Dim T2 As Integer = CInt(Val(TOt.Text))
        Dim MContinue As Boolean = True
        Dim TContinue As Boolean = True
        ' A range given by only one bound becomes a single value: FROM 10 with TO blank gives 10
        ' to 10. When both bounds are 0, that whole range is turned off.
        If F1 = 0 And T1 <> 0 Then F1 = T1
        If T1 = 0 And F1 <> 0 Then T1 = F1
        If T1 = 0 And F1 = 0 Then MContinue = False
        If F2 = 0 And T2 <> 0 Then F2 = T2
        If T2 = 0 And F2 <> 0 Then T2 = F2
        If T2 = 0 And F2 = 0 Then TContinue = False

        ' With neither range active, the existing filter is left unchanged.
        If MContinue = False And TContinue = False Then Exit Sub

        ' A disabled range shows as 0 To 0 in this label.
        ActualSelection.Text = "FROM MENAION INDEX " & F1 & " To " & T1 & "   FROM TRIODION INDEX " & F2 & " To " & T2
        ' The season clause is appended only in the branches where the menaion range alone is
        ' active; triodion-only and two-range filters do not use it.
        Dim SeasonClause As String = ""
        ' The Name of the checked radio button in GroupBox6 selects which season clause is used;
        ' NOFilter leaves the clause empty.
        Dim rb As RadioButton = GroupBox6.Controls.OfType(Of RadioButton)().FirstOrDefault(Function(rd As RadioButton) rd.Checked)
        Select Case rb.Name
            Case "NoTRIODIONSrb"
                SeasonClause = " And " & ExcludeTriodion
            Case "TRIODIONSrb"
                SeasonClause = " And " & IncludeTriodion
            Case "WithLentBtn"
                SeasonClause = " And " & DuringLent
            Case "WITHOUTFASTINGbtn"
                SeasonClause = " And " & OutsideLent
            Case "NoPENTECOSTARIONSrb"
                SeasonClause = " And " & ExcludePENTECOSTARION
            Case "PENTECOSTARIONSrb"
                SeasonClause = " And " & IncludePENTECOSTARION
            Case "NOFilter"
                SeasonClause = ""
        End Select

        ' Class index 0 means no class restriction. Any other index adds a [cbempty11] equality
        ' with that index.
        If MClassCombo.SelectedIndex = 0 Then
            ' Day indexes 0 to 6 match [cbdayQ] exactly, 7 keeps values 1 to 5, and 8 excludes 0.
            ' Any other index, including -1 when nothing is selected, adds no day condition.
            Select Case DayofWeekCB.SelectedIndex
                Case 0 To 6
                    ' MContinue False means only the triodion range is active, and TContinue False
                    ' means only the menaion range is active; otherwise both ranges are combined
                    ' with And.
                    If MContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 & " And [cbdayQ] = " & DayofWeekCB.SelectedIndex
                    ElseIf TContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 & " And [cbdayQ] = " & DayofWeekCB.SelectedIndex & SeasonClause
                    Else
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 & " And [cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 & " And [cbdayQ] = " & DayofWeekCB.SelectedIndex
                    End If

                Case 7
                    If MContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 & " And [cbdayQ] > 0 And [cbdayQ] <6"
                    ElseIf TContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 & " And [cbdayQ] > 0 And [cbdayQ] <6" & SeasonClause
                    Else
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 & " And [cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 & " And [cbdayQ] > 0 And [cbdayQ] <6"
                    End If

                Case 8
                    If MContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 & " And [cbdayQ] <> 0"
                    ElseIf TContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 & " And [cbdayQ] <> 0" & SeasonClause
                    Else
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 & " And [cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 & " And [cbdayQ] <> 0"
                    End If

                Case Else
                    If MContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2
                    ElseIf TContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 & SeasonClause
                    Else
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 & " And [cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2
                    End If
            End Select

        Else
            ' Same day-of-week and range branches as above, each with the class condition added.
            Select Case DayofWeekCB.SelectedIndex
                Case 0 To 6
                    If MContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbTriodionQ] >= " & F2 & " And [cbTriodionQ] <= " & T2 &
                    " And [cbdayQ] = " & DayofWeekCB.SelectedIndex & "And [cbempty11] = " & MClassCombo.SelectedIndex
                    ElseIf TContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And [cbMenaionQ] <= " & T1 &
                    " And [cbdayQ] = " & DayofWeekCB.SelectedIndex & "And [cbempty11] = " & MClassCombo.SelectedIndex & SeasonClause
                    Else
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And [cbMenaionQ] <= " & T1 &
                    " And [cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 &
                    " And [cbdayQ] = " & DayofWeekCB.SelectedIndex & "And [cbempty11] = " & MClassCombo.SelectedIndex
                    End If


                Case 7
                    If MContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 & " And [cbdayQ] > 0 And [cbdayQ] < 6 " &
                    "And [cbempty11] = " & MClassCombo.SelectedIndex
                    ElseIf TContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 & " And [cbdayQ] > 0 And [cbdayQ] < 6 " &
                    "And [cbempty11] = " & MClassCombo.SelectedIndex & SeasonClause
                    Else
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 &
                    " And [cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 & " And [cbdayQ] > 0 And [cbdayQ] < 6 " &
                    "And [cbempty11] = " & MClassCombo.SelectedIndex
                    End If

                Case 8
                    If MContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 & " And [cbdayQ] <> 0" &
                    " And [cbempty11] = " & MClassCombo.SelectedIndex
                    ElseIf TContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 & " And [cbdayQ] <> 0" &
                    " And [cbempty11] = " & MClassCombo.SelectedIndex & SeasonClause
                    Else
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 &
                    " And [cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 & " And [cbdayQ] <> 0" &
                    " And [cbempty11] = " & MClassCombo.SelectedIndex
                    End If

                Case Else
                    If MContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 &
                    " And [cbempty11] = " & MClassCombo.SelectedIndex
                    ElseIf TContinue = False Then
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 &
                    "And [cbempty11] = " & MClassCombo.SelectedIndex & SeasonClause
                    Else
                        CheckerBoardBindingSource1.Filter = "[cbMenaionQ] >= " & F1 & " And " & "[cbMenaionQ] <= " & T1 &
                    " And [cbTriodionQ] >= " & F2 & " And " & "[cbTriodionQ] <= " & T2 &
                    "And [cbempty11] = " & MClassCombo.SelectedIndex
                    End If
            End Select
        End If


    End Sub

    ''' <summary>
    ''' BindingSource.RemoveFilter clears the filter, so the grid shows every row again.
    ''' TriodionFilterBTN also reaches this handler through PerformClick.
    ''' </summary>
    Private Sub RemoveFilter_Click(sender As Object, e As EventArgs) Handles RemoveFilter.Click
        CheckerBoardBindingSource1.RemoveFilter()
    End Sub

    ''' <summary>
    ''' Applies the stored copy to every row of the grid as currently filtered, one row at a time.
    ''' </summary>
    Private Sub FILL_Click(sender As Object, e As EventArgs) Handles FILL.Click
        For q As Integer = 0 To CheckerBoardDataGridView.RowCount - 1
            ' Each row is made current and selected before PASTE is invoked, so PASTE runs once
            ' per row, in grid order.
            CheckerBoardDataGridView.CurrentCell = CheckerBoardDataGridView.Rows(q).Cells(0)
            CheckerBoardDataGridView.Rows(q).Selected = True
            PASTEbtn.PerformClick()
        Next
        ' ToolStripButton1 is clicked once after the loop, not once per row.
        ToolStripButton1.PerformClick()
    End Sub




    ''' <summary>
    ''' Snapshots the current entry's fields, trimmed, into the Copied fields shared with PASTE,
    ''' FILL and PRNbtn. Each new COPY overwrites every one of them.
    ''' </summary>
    Private Sub COPYbtn_Click(sender As Object, e As EventArgs) Handles COPYbtn.Click
        CopiedTrop1 = CBTrop1TextBox.Text.Trim
        CopiedTrop2 = CBTrop2TextBox.Text.Trim
        CopiedTrop3 = CBTrop3TextBox.Text.Trim
        CopiedTitular = CBTitularTextBox.Text.Trim
        CopiedKondakion = CBKondakionTextBox.Text.Trim
        CopiedAntiphons = CBAntiphonsTextBox.Text.Trim
        CopiedIsodhikon = CBIsodhikonTextBox.Text.Trim
        CopiedTrisagion = CBTrisagionTextBox.Text.Trim
        CopiedHirmos = CBHirmosTextBox.Text.Trim
        CopiedKinonikon = CBKinonikonTextBox.Text.Trim
        CopiedPostCom = CBPostComTextBox.Text.Trim
        CopiedApolysis = CBApolysisTextBox.Text.Trim
        CopiedSpecial = CBSpecialTextBox.Text.Trim
        CopiedLiturgy = CBLiturgyTextBox.Text.Trim
        CopiedOrthros = CBOrthrosTextBox.Text.Trim
        CopiedEpistle = CBEpistleTextBox.Text.Trim
        CopiedGospel = CBGospelTextBox.Text.Trim
        CopiedEmpty1 = CBEmpty1TextBox.Text.Trim
        CopiedEmpty2 = CBEmpty2TextBox.Text.Trim
        CopiedEmpty3 = CBEmpty3TextBox.Text.Trim
        CopiedEmpty4 = CBEmpty4TextBox.Text.Trim
        CopiedEmpty5 = CBEmpty5TextBox.Text.Trim
        CopiedEmpty6 = CBEmpty6TextBox.Text.Trim
        CopiedEmpty7 = CBEmpty7TextBox.Text.Trim
        CopiedEmpty8 = CBEmpty8TextBox.Text.Trim
        CopiedEmpty9 = CBEmpty9TextBox.Text.Trim
        CopiedEmpty10 = CBEmpty10TextBox.Text.Trim
        CopiedEmpty11 = CBEmpty11TextBox.Text.Trim

    End Sub

    ''' <summary>
    ''' Writes the stored values back into the matching text boxes in one pass, using the same
    ''' field-to-box pairs that COPY reads.
    ''' </summary>
    Private Sub PASTEbtn_Click(sender As Object, e As EventArgs) Handles PASTEbtn.Click
        CBTrop1TextBox.Text = CopiedTrop1
        CBTrop2TextBox.Text = CopiedTrop2
        CBTrop3TextBox.Text = CopiedTrop3
        CBTitularTextBox.Text = CopiedTitular
        CBKondakionTextBox.Text = CopiedKondakion
        CBAntiphonsTextBox.Text = CopiedAntiphons
        CBIsodhikonTextBox.Text = CopiedIsodhikon
        CBTrisagionTextBox.Text = CopiedTrisagion
        CBHirmosTextBox.Text = CopiedHirmos
        CBKinonikonTextBox.Text = CopiedKinonikon
        CBPostComTextBox.Text = CopiedPostCom
        CBApolysisTextBox.Text = CopiedApolysis
        CBSpecialTextBox.Text = CopiedSpecial
        CBLiturgyTextBox.Text = CopiedLiturgy
        CBOrthrosTextBox.Text = CopiedOrthros
        CBEpistleTextBox.Text = CopiedEpistle
        CBGospelTextBox.Text = CopiedGospel
        CBEmpty1TextBox.Text = CopiedEmpty1
        CBEmpty2TextBox.Text = CopiedEmpty2
        CBEmpty3TextBox.Text = CopiedEmpty3
        CBEmpty4TextBox.Text = CopiedEmpty4
        CBEmpty5TextBox.Text = CopiedEmpty5
        CBEmpty6TextBox.Text = CopiedEmpty6
        CBEmpty7TextBox.Text = CopiedEmpty7
        CBEmpty8TextBox.Text = CopiedEmpty8
        CBEmpty9TextBox.Text = CopiedEmpty9
        CBEmpty10TextBox.Text = CopiedEmpty10
        CBEmpty11TextBox.Text = CopiedEmpty11
    End Sub

    ''' <summary>
    ''' Builds the whole printout in TextToPrint from the header boxes and the stored copy, then
    ''' starts printing.
    ''' </summary>
    Private Sub PRNbtn_Click(sender As Object, e As EventArgs) Handles PRNbtn.Click
        ' Nothing is printed before the first COPY has stored an entry.
        If CopiedOrthros Is Nothing Then Exit Sub
        TextToPrint.Text = ""
        ' DateOfMenaion is blank for index 60 in a common year, and then so is the printed date.
        TextToPrint.Text = "MANAION Date: " & If(DateOfMenaion.Text = "", "", CDate(DateOfMenaion.Text).ToLongDateString)
        ' StrDup(50, "-") makes a separator line of fifty dashes between sections.
        TextToPrint.Text = TextToPrint.Text & vbCrLf & StrDup(50, "-")
        ' The header lines read the live text boxes, so they describe the current entry even when
        ' it differs from the copied one.
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Reference Index No: " & CBIdTextBox.Text
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Menaion Index: " & CBMenaionQTextBox.Text
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Triodion Index: " & CBTriodionQTextBox.Text
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "After Cross Index: " & CBAfterCrossQTextBox.Text
        TextToPrint.Text = TextToPrint.Text & vbCrLf & StrDup(50, "-")
        ' The body prints the values stored by the last COPY, not the current text boxes.
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Orthros Gospel: " & CopiedOrthros.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & StrDup(50, "-")
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Liturgy: " & CopiedLiturgy.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Antiphons: " & CopiedAntiphons.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Isodhikon: " & CopiedIsodhikon.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & StrDup(50, "-")
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Troparion1: " & CopiedTrop1.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Troparion2: " & CopiedTrop2.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Troparion3: " & CopiedTrop3.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Titular: " & CopiedTitular.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Kondakion: " & CopiedKondakion.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & StrDup(50, "-")
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Trisagion: " & CopiedTrisagion.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & StrDup(50, "-")
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Epistle: " & CopiedEpistle.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Gospel: " & CopiedGospel.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & StrDup(50, "-")
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Hirmos: " & CopiedHirmos.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Kinonikon: " & CopiedKinonikon.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Post-Communion: " & CopiedPostCom.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Apolysis: " & CopiedApolysis.ToUpper
        TextToPrint.Text = TextToPrint.Text & vbCrLf & StrDup(50, "-")
        TextToPrint.Text = TextToPrint.Text & vbCrLf & "Special Instruction: " & CopiedSpecial.ToUpper
        ' Print raises PrintPage once per page. PrintPage shortens TextToPrint as it goes, so
        ' afterwards the box holds only the last page's text.
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Draws as much of TextToPrint as fits inside the margins and keeps the remainder for the next
    ''' call.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Make a RectangleF structure the size of the 
        ' PrintDocument page inside the margins.
        Dim stringformat As New StringFormat()
        Dim font As Font = TextToPrint.Font
        Dim layout_rect As New RectangleF(
            e.MarginBounds.Left, e.MarginBounds.Top,
            e.MarginBounds.Width, e.MarginBounds.Height)

        ' Make a SizeF structure the size of the 
        ' PrintDocument page inside the margins minus the room
        ' needed for one line of text.
        Dim layout_size As New SizeF(
            e.MarginBounds.Width,
            e.MarginBounds.Height - font.GetHeight(e.Graphics))

        ' Have the StringFormat we are using show
        ' as many whole lines of text as fit on the page.
        stringformat.Trimming = StringTrimming.Word

        ' Find out how many characters of the string will fit.
        Dim characters_fitted As Integer
        Dim lines_fitted As Integer
        ' MeasureString works with the height reduced by one line, while DrawString below uses the
        ' full margin rectangle, so the fitted text always has a spare line of room.
        e.Graphics.MeasureString(TextToPrint.Text, font,
            layout_size, stringformat, characters_fitted,
            lines_fitted)

        ' Print the characters that fit.
        Dim text As String = TextToPrint.Text.Substring(
            0, characters_fitted)

        e.Graphics.DrawString(text, font, Brushes.Black,
            layout_rect, stringformat)

        ' Remove the portion of the text already printed, if anything.
        ' If text remains, we need more pages.
        If characters_fitted < TextToPrint.Text.Length Then
            ' Example: with 1,200 characters of which 900 fit, the first page draws 900 and leaves
            ' 300 in the box. The next call draws those 300 and sets HasMorePages to False.
            TextToPrint.Text =
                TextToPrint.Text.Substring(characters_fitted)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Filters on [cbempty10] compared as text with the triodion class index; for example, index 3
    ''' gives [cbempty10] = '3'.
    ''' </summary>
    Private Sub TriodionFilterBTN_Click(sender As Object, e As EventArgs) Handles TriodionFilterBTN.Click
        CheckerBoardBindingSource1.Filter = "[cbempty10] = '" & TClassCombo.SelectedIndex & "'"
        ' Index 0 sets the filter and then immediately clears it through RemoveFilter, so every
        ' row is shown.
        If TClassCombo.SelectedIndex = 0 Then
            RemoveFilter.PerformClick()
        End If
    End Sub

End Class

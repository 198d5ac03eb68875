''' <summary>
''' Drives the main window through chosen dates and checks what it computes for each one: calendar
''' and Triodion indexes, tones, fast codes, liturgy and dismissal texts, and the checker-board rows
''' it loads. xUnit builds a new instance for each test, so before every test the constructor resets
''' the database and seeds Menaion and detailed Menaion rows for 359 and 360 plus two checker-board
''' rows for Menaion 360, and Dispose closes the window afterwards. Tests move the window only
''' through its DatePicker and its day, week and year buttons, then read its boxes straight away.
''' </summary>
Public Class DayViewTests
    Implements IDisposable

    Private ReadOnly Main As HEAD_FORM

    Public Sub New()
        TestDatabase.Reset()
        For Each index In {359, 360}
            ' @p0 takes the index and @p1 the feast text, in that order. The distinct troparion
            ' text lets the viewer test tell which day is shown.
            TestDatabase.Execute("INSERT INTO `Menaion` (`M-Index`, `M-Feast`, `M-Class`, `M-Troparion1`) VALUES (@p0, @p1, '1', 'Troparion (Tone 4)')", index, "Feast of day " & index)
            TestDatabase.Execute("INSERT INTO `DetailedMenaion` (`dM-Index`, `dM-Troparion1`) VALUES (@p0, @p1)", index, "Troparion of day " & index)
        Next
        ' 25 December 2026 is 264 days after Pascha (5 April), so its Triodion index is 341.
        TestDatabase.Execute("INSERT INTO `CheckerBoard` (`CBMenaionQ`, `CBTriodionQ`, `CBTrop1`, `CBEmpty11`) VALUES (360, 341, 'M', '1'), (360, 340, 'T', '3')")
        Main = Program.Start(True, "MASTER")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
    End Sub

    <Fact>
    Public Sub NativityShowsItsRowsAndItsHirmos()
        Main.DatePicker.Value = New Date(2026, 12, 25)
        ' Even in 2026 this is 360: 334 days through November plus 25 gives 359, plus the index a
        ' common year skips after 28 February.
        Assert.Equal(360, Main.CalendarIndex)
        Assert.Equal(341, Main.TriodionIndex)
        Assert.Equal("Feast of day 360", Main.M_FeastTextBox.Text)
        ' Of the two rows for Menaion 360, only the one with Triodion 341 is loaded, so both
        ' indexes must match.
        Assert.Equal(1, Main.CheckerBoardBindingSource.Count)
        Assert.Contains("Troparion of day 360", Main.Liturgy_Face.Text)
        Assert.Contains("Orthros of the Nativity of Our Lord", Main.Liturgy_Face.Text)
        Assert.Equal(System.Drawing.Color.Red, Main.CalendarMiddleBox.ForeColor)

        ' Day 359 has a Menaion row but no checker-board row, so the board fields are left empty.
        Main.MinusOneDay.PerformClick()
        Assert.Equal("Feast of day 359", Main.M_FeastTextBox.Text)
        Assert.Equal(0, Main.CheckerBoardBindingSource.Count)
        Assert.Equal("", Main.CheckerBoard_Trop1.Text)
    End Sub

    <Fact>
    Public Sub ViewerButtonsShowTheDaysTexts()
        Main.DatePicker.Value = New Date(2026, 12, 25)
        Main.MainTabControl.SelectedTab = Main.TabPage4
        Main.SubTabControl.SelectedTab = Main.TabPage7
        Main.TropariaMBtn.PerformClick()
        ' The Menaion troparion label appears in capitals, followed by the detailed text.
        Assert.Contains("TROPARION (TONE 4)" & vbNewLine & "Troparion of day 360", Main.TropariaViewer.Text)
        ' 25 December 2026 is a Friday: the Sunday readings leave the viewer empty.
        Main.SubTabControl.SelectedTab = Main.TabPage6
        Main.ReadingSSBtn.PerformClick()
        Assert.Equal("", Main.ReadingViewer.Text)
    End Sub

    <Fact>
    Public Sub PaschaIsTriodionIndex77()
        Main.DatePicker.Value = New Date(2026, 4, 5)
        Assert.Equal(77, Main.TriodionIndex)
        Assert.Equal("77", Main.DialedCoordinator.Text)
        ' The Pascha box is compared with a fixed month/day/year string, not one formatted for the
        ' current culture.
        Assert.Equal("4/5/2026", Main.EastrDte.Text)
        Assert.Contains("May Christ our true God who is risen from the dead", Main.Liturgy_Face.Text)
        ' Thomas Sunday, a week on, takes the Thomas dismissal with the Thomas hirmos.
        Main.PlusOneWeek.PerformClick()
        ' 77 + 7 = 84: the index goes up by one for each day after Pascha.
        Assert.Equal(84, Main.TriodionIndex)
        Assert.Contains("Thomas Sunday", Main.GOHirmos.Text)
        Assert.Contains("confirmed Thomas in faith", Main.GOApolysis.Text)
    End Sub

    <Fact>
    Public Sub FridaysBeforeTheNativityKeepTheFridayFast()
        ' 22 December 2023 (CalendarIndex 357) is a Friday; the Thursday before keeps code 2.
        Main.DatePicker.Value = New Date(2023, 12, 22)
        ' 2023 is a common year, yet 22 December is 357 = 334 + 22 + 1, because the skipped index
        ' 60 is still counted.
        Assert.Equal(357, Main.CalendarIndex)
        Assert.Equal("3", Main.GoFast_Abstinence.Text)
        Main.MinusOneDay.PerformClick()
        Assert.Equal("2", Main.GoFast_Abstinence.Text)
    End Sub

    <Fact>
    Public Sub SaintBasilsLiturgyNamesHimInTheDismissal()
        Main.DatePicker.Value = New Date(2026, 1, 1)
        Assert.Equal("Liturgy Of St. Basil", Main.GOLiturgy.Text)
        Assert.Contains("Basil the Great, Archbishop of Caesarea in Cappadocia", Main.GOApolysis.Text)
        Main.PlusOneDay.PerformClick()
        Assert.Contains("John Chrysostom, Archbishop of Constantinople", Main.GOApolysis.Text)
    End Sub

    <Fact>
    Public Sub TonesTurnWeeklyFromThomasSunday()
        ' Thomas Sunday 2026 is 12 April.
        Main.DatePicker.Value = New Date(2026, 4, 18)
        ' 18 April, the Saturday after Thomas Sunday, is still tone 1; the Sunday that follows it
        ' moves to tone 2.
        Assert.Equal("Tone 1", Main.CalendarToneBox.Text)
        Main.PlusOneDay.PerformClick()
        Assert.Equal("2", Main.Calculated_Tone.Text)
        Main.DatePicker.Value = New Date(2026, 6, 7)
        ' 7 June is eight weeks after Thomas Sunday and is back at tone 1, so the eight tones
        ' repeat.
        Assert.Equal("1", Main.Calculated_Tone.Text)
        ' Before Thomas Sunday the tones go on from last year's.
        Main.DatePicker.Value = New Date(2026, 4, 11)
        Assert.Equal("2", Main.Calculated_Tone.Text)
    End Sub

    <Fact>
    Public Sub CalendarIndexCountsTheDaysOfALeapYear()
        Main.DatePicker.Value = New Date(2024, 2, 29)
        ' PlusOneYear from 29 February lands on 28 February 2025, which is 59, and the next day is
        ' 61, so a common year never reaches index 60.
        Assert.Equal(60, Main.CalendarIndex)
        Main.PlusOneYear.PerformClick()
        Assert.Equal(New Date(2025, 2, 28), Main.DatePicker.Value.Date)
        Assert.Equal(59, Main.CalendarIndex)
        Main.PlusOneDay.PerformClick()
        Assert.Equal(61, Main.CalendarIndex)
        Main.DatePicker.Value = New Date(2026, 12, 31)
        Assert.Equal(366, Main.CalendarIndex)
    End Sub

    <Fact>
    Public Sub BeforeTheTriodionTheCountGoesOnFromLastPascha()
        ' Pascha 2027 is 28 March, so its Triodion begins (index 1) on 11 January.
        Main.DatePicker.Value = New Date(2027, 1, 10)
        ' 10 January 2027 is 280 days after Pascha 2026 (5 April), and 77 + 280 = 357.
        Assert.Equal(357, Main.TriodionIndex)
        Main.PlusOneDay.PerformClick()
        Assert.Equal(1, Main.TriodionIndex)
        Main.PlusOneWeek.PerformClick()
        Main.DatePicker.Value = New Date(2027, 3, 27)
        ' 27 March, the day before Pascha 2027, is 76, one below Pascha's 77.
        Assert.Equal(76, Main.TriodionIndex)
    End Sub
End Class

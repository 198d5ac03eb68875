Imports PrineTec.My

''' <summary>
''' The index board, opened as its default instance while the main window shows a day.
''' </summary>
Public Class BoardTests
    Implements IDisposable

    ''' <summary>
    ''' Started before the board and kept for the whole test; changing its DatePicker moves the
    ''' board's Menaion dates to another year, as the date test below relies on.
    ''' </summary>
    Private ReadOnly Main As HEAD_FORM
    Private ReadOnly Board As BUILD_INDEX_BOARD

    Public Sub New()
        ' xUnit builds a new instance of this class for each test, so the database is reset and
        ' these five rows are inserted again before every test; the filter expectations below
        ' depend on exactly these values.
        TestDatabase.Reset()
        ' Menaion index, Triodion index, day, Trop1, Menaion class (CBEmpty11), Triodion class (CBEmpty10).
        TestDatabase.Execute("INSERT INTO `CheckerBoard` (`CBId`, `CBMenaionQ`, `CBTriodionQ`, `CBDayQ`, `CBTrop1`, `CBEmpty11`, `CBEmpty10`) VALUES " &
            "(1, 12, 30, 1, 'M', '1', '2'), (2, 13, 30, 2, 'm', '2', '2'), (3, 14, 90, 0, 'T', '1', '3'), (4, 40, 30, 1, 'SS', '1', '2'), (5, 61, 100, 3, 'M2', '4', '1')")
        Main = Program.Start(True, "MASTER")
        ' The date is set before the board is shown, so the first date check already expects 2025
        ' dates.
        Main.DatePicker.Value = New Date(2025, 5, 5)
        Board = MyProject.Forms.BUILD_INDEX_BOARD
        Board.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the board asks a warning question, and it is answered No so that Close returns.
        Using Program.Answering(Sub(dialog) If dialog.Text = "W A R N I N G" Then Program.Click(dialog, "No"))
            Board.Close()
        End Using
        Main.Close()
    End Sub

    Private Function ShownMenaionIndexes() As Integer()
        ' Reads the binding source, so only rows that pass the current filter count. Sorting makes
        ' the comparison independent of grid order.
        Return Board.CheckerBoardBindingSource1.Cast(Of DataRowView).Select(Function(r) CInt(r("CBMenaionQ"))).OrderBy(Function(i) i).ToArray()
    End Function

    ''' <summary>
    ''' Sets every filter control before clicking Filter, so nothing from the previous call carries
    ''' over except the Triodion boxes, which this helper leaves alone. A day of -1 clears the day
    ''' selection, and as the expectations show, a class index of 0 puts no limit on class.
    ''' </summary>
    Private Sub Filter(fromMenaion As String, toMenaion As String, day As Integer, menaionClass As Integer, season As RadioButton)
        Board.FROMm.Text = fromMenaion
        Board.TOm.Text = toMenaion
        Board.DayofWeekCB.SelectedIndex = day
        Board.MClassCombo.SelectedIndex = menaionClass
        season.Checked = True
        Board.Filterbtn.PerformClick()
    End Sub

    <Fact>
    Public Sub RangeDaySeasonAndClassFiltersNarrowTheGridAndRemoveFilterRestoresIt()
        ' An empty upper bound keeps only the lower index, 12, not 12 and everything above it.
        Filter("12", "", -1, 0, Board.NOFilter)
        Assert.Equal({12}, ShownMenaionIndexes())
        ' The range 12 to 40 holds 12, 13, 14 and 40; day index 1 keeps the rows whose CBDayQ is
        ' 1, which are 12 and 40.
        Filter("12", "40", 1, 0, Board.NOFilter)
        Assert.Equal({12, 40}, ShownMenaionIndexes())
        ' Over the same range, day index 7 with the Triodion season drops only 14, the one row
        ' whose Triodion index is 90 rather than 30.
        Filter("12", "40", 7, 0, Board.TRIODIONSrb)
        Assert.Equal({12, 13, 40}, ShownMenaionIndexes())
        ' Over 1 to 100, day index 8 with the no-Triodion season leaves only 61, the one row with
        ' Triodion index 100 and day 3.
        Filter("1", "100", 8, 0, Board.NoTRIODIONSrb)
        Assert.Equal({61}, ShownMenaionIndexes())
        ' Menaion class index 1 keeps the rows whose CBEmpty11 is '1': 12, 14 and 40.
        Filter("1", "100", -1, 1, Board.NOFilter)
        Assert.Equal({12, 14, 40}, ShownMenaionIndexes())
        ' Class and day combine: of 12, 14 and 40, only 12 and 40 have day 1.
        Filter("1", "100", 1, 1, Board.NOFilter)
        Assert.Equal({12, 40}, ShownMenaionIndexes())
        ' A Triodion range alone keeps the class too.
        Board.FROMt.Text = "30"
        Filter("", "", -1, 1, Board.NOFilter)
        Assert.Equal({12, 40}, ShownMenaionIndexes())
        Board.FROMt.Text = ""
        ' Triodion class index 2 matches CBEmpty10 '2', which 12, 13 and 40 share. It is applied
        ' with its own button after the Triodion range has been cleared.
        Board.TClassCombo.SelectedIndex = 2
        Board.TriodionFilterBTN.PerformClick()
        Assert.Equal({12, 13, 40}, ShownMenaionIndexes())
        ' Removing the filter brings back all five rows, whatever was set before.
        Board.RemoveFilter.PerformClick()
        Assert.Equal({12, 13, 14, 40, 61}, ShownMenaionIndexes())
    End Sub

    <Fact>
    Public Sub TheMenaionDateSkipsTheLeapDayInACommonYear()
        ' Index 61 is 1 March whether or not the year has a 29 February.
        Board.CheckerBoardBindingSource1.Position = Board.CheckerBoardBindingSource1.Find("CBMenaionQ", 61)
        ' The same index gives a date in the year the main window shows; the picker change below
        ' moves that year without touching the board's position.
        TestDatabase.WaitFor(Function() Board.DateOfMenaion.Text = New Date(2025, 3, 1).ToShortDateString)
        Main.DatePicker.Value = New Date(2024, 5, 5)
        TestDatabase.WaitFor(Function() Board.DateOfMenaion.Text = New Date(2024, 3, 1).ToShortDateString)
        ' Index 60 has no date in a common year, and the entry prints without one.
        Main.DatePicker.Value = New Date(2025, 5, 5)
        ' Typing an index into the bound box, instead of moving the position, also refreshes the
        ' date.
        Board.CBMenaionQTextBox.Text = "60"
        TestDatabase.WaitFor(Function() Board.DateOfMenaion.Text = "")
        ' A preview controller renders the pages in memory, so the print button runs without a
        ' printer.
        Board.PrintDocument1.PrintController = New Drawing.Printing.PreviewPrintController()
        ' Before a COPY there is no entry to print.
        Board.PRNbtn.PerformClick()
        Assert.Equal("", Board.TextToPrint.Text)
        Board.COPYbtn.PerformClick()
        Board.PRNbtn.PerformClick()
        ' The printed entry starts with the date label, and for index 60 in 2025 that label has no
        ' date after it.
        Assert.StartsWith("MANAION Date: " & vbCrLf, Board.TextToPrint.Text)
    End Sub

    <Fact>
    Public Sub CopyThenFillPastesTheEntryIntoEveryShownRowAndSaves()
        ' Only 13 and 14 are shown; row 14 carries Trop1 'T' and CBEmpty10 '3'.
        Filter("13", "14", -1, 0, Board.NOFilter)
        Board.CheckerBoardBindingSource1.Position = Board.CheckerBoardBindingSource1.Find("CBMenaionQ", 14)
        Board.COPYbtn.PerformClick()
        ' Fill writes the copied entry into each shown row and saves. Row 13 goes from 'm' and '2'
        ' to 'T' and '3', while 12, 40 and 61, which are filtered out, keep their values.
        Board.FILL.PerformClick()
        ' Read from the database rather than the grid, so the asserts check what was saved.
        Dim saved = TestDatabase.ReadTable("CheckerBoard")
        Assert.Equal({"M", "T", "T", "SS", "M2"}, saved.Select("", "CBMenaionQ").Select(Function(r) CStr(r("CBTrop1"))))
        Assert.Equal({"2", "3", "3", "2", "1"}, saved.Select("", "CBMenaionQ").Select(Function(r) CStr(r("CBEmpty10"))))
    End Sub

    <Fact>
    Public Sub FillSpecificReplacesMatchingCodesWhateverTheirCaseAndSaves()
        ' The code is given with spaces and the replacement in lower case. Both 'M' and 'm' become
        ' 'T2', while 'M2' is left alone, so only whole codes match.
        Board.FromTXT.Text = " M "
        Board.ToReplacementTXT.Text = "t2"
        ' Every message other than the board itself is answered OK.
        Using Program.Answering(Sub(dialog) If dialog IsNot Board Then Program.Click(dialog, "OK"))
            ' With no field chosen nothing is replaced.
            Board.FILLspecificBTN.PerformClick()
            Board.SpecificFIELD.SelectedItem = "Troparion1"
            Board.FILLspecificBTN.PerformClick()
        End Using
        Assert.Equal({"T2", "T2", "T", "SS", "M2"}, TestDatabase.ReadTable("CheckerBoard").Select("", "CBMenaionQ").Select(Function(r) CStr(r("CBTrop1"))))
    End Sub

    <Fact>
    Public Sub CheckSymbolsListsEachColumnsDistinctCodes()
        Dim troparia As String() = Nothing
        Using Program.Answering(
            Sub(dialog)
                ' The null check makes the handler act only on the first list it sees.
                If TypeOf dialog Is LIST_USED_SYMBOLS AndAlso troparia Is Nothing Then
                    With CType(dialog, LIST_USED_SYMBOLS)
                        .Button1.PerformClick()
                        troparia = .Trop1.Items.Cast(Of String).OrderBy(Function(s) s).ToArray()
                    End With
                    ' Cancel is set from the message loop after the handler returns, which ends
                    ' the dialog's modal loop.
                    dialog.BeginInvoke(New Action(Sub() dialog.DialogResult = DialogResult.Cancel))
                End If
            End Sub)
            Board.CheckSymbolsButton.PerformClick()
        End Using
        ' Row 13's 'm' adds no entry of its own, so five rows give four codes.
        Assert.Equal({"M", "M2", "SS", "T"}, troparia)
    End Sub
End Class

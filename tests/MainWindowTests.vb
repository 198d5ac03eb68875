''' <summary>
''' Covers main-window actions that write to the database or open other windows: saving a
''' checker-board edit, uploading the day's computed row, opening the users log and the index board,
''' and finding where a Triodion feast falls. The constructor only seeds data: Triodion feasts 100
''' and 341, checker-board row 7 for Menaion 360 with Triodion 341, stored dates under codes 7 and
''' 8, and one log row. Each test starts the window itself, and Dispose closes it only if a test
''' started it and it is still open.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Not ReadOnly, because each test assigns it instead of the constructor.
    ''' </summary>
    Private Main As HEAD_FORM

    Public Sub New()
        TestDatabase.Reset()
        TestDatabase.Execute("INSERT INTO `Triodion` (`T-Index`, `T-Feast`) VALUES (100, 'Feast 100'), (341, 'Feast 341')")
        TestDatabase.Execute("INSERT INTO `CheckerBoard` (`CBId`, `CBMenaionQ`, `CBTriodionQ`, `CBTrop1`) VALUES (7, 360, 341, 'M')")
        TestDatabase.Execute("INSERT INTO `SimilarCodeTank` (`SimilarCode`, `RecordDate`) VALUES (7, '2015-12-25'), (7, '2026-12-25'), (8, '2020-12-25')")
        TestDatabase.Execute("INSERT INTO `LOGUsers` (`LOGTime`) VALUES ('EARLIER')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Main IsNot Nothing AndAlso Not Main.IsDisposed Then Main.Close()
    End Sub

    <Fact>
    Public Sub SaveCheckerBoardKeepsTheDaysEdit()
        Main = Program.Start(True, "MASTER")
        Main.DatePicker.Value = New Date(2026, 12, 25)
        Main.MainTabControl.SelectedTab = Main.TabPage16
        Main.CheckerBoard_Trop1.Text = "2M"
        Main.SaveCHECKERBOARD.PerformClick()
        ' Rows(0) is the only checker-board row, so the day's edit was written to it.
        Assert.Equal("2M", TestDatabase.ReadTable("CheckerBoard").Rows(0)("CBTrop1"))
    End Sub

    <Fact>
    Public Sub UploadTodayTypiconAddsTheDaysRowOnceThenUpdatesIt()
        Main = Program.Start(True, "MASTER")
        Main.DatePicker.Value = New Date(2026, 12, 25)
        Main.UPLOAD_TODAY_TYPICON.PerformClick()
        Main.GOLiturgy.Text = "Changed"
        ' After the liturgy box changes, the second upload updates the row the first upload added
        ' instead of adding another.
        Main.UPLOAD_TODAY_TYPICON.PerformClick()
        Dim row = Assert.Single(TestDatabase.ReadTable("CalculatedTable").Rows.Cast(Of DataRow))
        ' 25 December 2026 is stored with indexes 360 and 341 and DayQ 5, and its after-Cross
        ' index is whatever the window computed.
        Assert.Equal({360, 341, Main.AfterCrossFeastIndex, 5}, {row("MenaionQ"), row("TriodionQ"), row("AfterCrossQ"), row("DayQ")})
        Assert.Equal("Changed", row("LiturgyCAL"))
        Assert.Equal(Main.GOHirmos.Text, row("HirmosCal"))
        Assert.Equal(Main.GoFast_Abstinence.Text, row("AscetismCAL"))
    End Sub

    <Fact>
    Public Sub UsersLogAndIndexBoardOpenOnTheirRows()
        Main = Program.Start(True, "MASTER")
        ' -1 stays if the board never appears, which makes the check below fail.
        Dim logRows As String() = Nothing, boardRows As Integer = -1
        Using Program.Answering(
            Sub(dialog)
                If TypeOf dialog Is USERS_LOG Then
                    logRows = CType(dialog, USERS_LOG).LOGUsersBindingSource.Cast(Of DataRowView).Select(Function(r) CStr(r("LOGTime"))).ToArray()
                    dialog.Close()
                ElseIf TypeOf dialog Is BUILD_INDEX_BOARD Then
                    boardRows = CType(dialog, BUILD_INDEX_BOARD).CheckerBoardDataGridView.RowCount
                    ' Closed as its close box does, from the message loop: its closing asks whether to save.
                    dialog.BeginInvoke(New Action(Sub() dialog.DialogResult = DialogResult.Cancel))
                ElseIf dialog.Text = "W A R N I N G" Then
                    Program.Click(dialog, "No")
                End If
            End Sub)
            Main.USERSLOG.PerformClick()
            Main.MainTabControl.SelectedTab = Main.TabPage16
            Main.BUILD_INDEX.PerformClick()
        End Using
        ' Only the seeded log row is listed.
        Assert.Equal({"EARLIER"}, logRows)
        Assert.True(boardRows >= 1)
    End Sub

    <Fact>
    Public Sub FinderSaysWhenTheFeastDoesNotFallOnTheDay()
        Main = Program.Start(True, "MASTER")
        Main.DatePicker.Value = New Date(2026, 12, 25)
        ' 100 is not this day's Triodion index of 341, so the finder reports that the feast does
        ' not occur.
        Main.TRIODIONFeastComboBox.SelectedValue = 100
        Dim message As String = Nothing
        Using Program.Answering(
            Sub(dialog)
                message = Program.MessageText(dialog)
                Program.Click(dialog, "OK")
            End Sub)
            Main.FIND_OCCURENCES.PerformClick()
        End Using
        Assert.Contains("Feast 100", message)
        Assert.Contains("D O E S     N O T     O C C U R      O N     Dec-25", message)
    End Sub

    <Fact>
    Public Sub FinderListsTheStoredDatesAndMovesToTheOneClicked()
        Main = Program.Start(True, "MASTER")
        Main.DatePicker.Value = New Date(2026, 12, 25)
        ' 341 belongs to checker-board row 7. SimilarCodeTank holds two dates under code 7 and one
        ' under code 8, and only the two code-7 dates are listed.
        Main.TRIODIONFeastComboBox.SelectedValue = 341
        Dim dates As Date() = Nothing
        Using Program.Answering(
            Sub(dialog)
                ' The null check stops the handler from acting on any later appearance of the
                ' list.
                If TypeOf dialog Is LIST_TRIODION AndAlso dates Is Nothing Then
                    With CType(dialog, LIST_TRIODION)
                        dates = .SimilarCodeTankBindingSource.Cast(Of DataRowView).Select(Function(r) CDate(r("RecordDate"))).ToArray()
                        ' Row 0 is made current before the cell click, which calls the private
                        ' handler through reflection.
                        .SimilarCodeTankBindingSource.Position = 0
                        ' A click on the first row's cell.
                        .GetType().GetMethod("SimilarCodeTankDataGridView_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                            Invoke(dialog, {Nothing, New DataGridViewCellEventArgs(0, 0)})
                    End With
                End If
            End Sub)
            Main.FIND_OCCURENCES.PerformClick()
        End Using
        Assert.Equal({New Date(2015, 12, 25), New Date(2026, 12, 25)}, dates.OrderBy(Function(d) d).ToArray())
        ' The click moves the main window to the first date listed.
        Assert.Equal(dates(0), Main.DatePicker.Value.Date)
    End Sub
End Class

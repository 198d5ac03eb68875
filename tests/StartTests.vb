''' <summary>
''' Checks the start-up path through Program.Start against a database that is reset before each
''' test. A free user who consents reaches the main window, whose title, date and coordinator are
''' checked. That user also gets a new LOGUsers row beside an earlier seeded one. Refused consent,
''' or a three-character password, leaves the returned window disposed.
''' </summary>
Public Class StartTests
    Public Sub New()
        TestDatabase.Reset()
    End Sub

    <Fact>
    Public Sub FreeUserOpensTheMainWindowLogsTheVisitAndShowsToday()
        TestDatabase.Execute("INSERT INTO `LOGUsers` (`LOGIndex`, `LOGDate`, `LOGTime`, `LOGPlatform`) VALUES (2, 'earlier', 'FREE', 'user@example.org')")
        Dim main = Program.Start(True, "FREE")
        Try
            Assert.False(main.IsDisposed)
            Assert.EndsWith("PRINETEC USER", main.Text)
            Assert.StartsWith(Global.PrineTec.My.MyProject.Application.Info.Copyright, main.Text)
            Assert.Equal(Today, main.DatePicker.Value.Date)
            Assert.Equal(CStr(main.TriodionIndex), main.DialedCoordinator.Text)
            ' The visit gets a row of its own; the earlier visit's row stays as it was.
            Dim log = TestDatabase.ReadTable("LOGUsers")
            Assert.Equal(2, log.Rows.Count)
            Dim earlier = log.Select("[LOGIndex] = 2")(0)
            Assert.Equal("earlier FREE user@example.org", String.Join(" ", earlier("LOGDate"), earlier("LOGTime"), earlier("LOGPlatform")))
            Dim visit = log.Select("[LOGIndex] <> 2")(0)
            ' The new row holds FREE in LOGTime and the program's version in LOGVersion. Its
            ' LOGPlatform is empty, so the expected string ends in a space.
            Assert.Equal("FREE " & Global.PrineTec.My.MyProject.Application.Info.Version.ToString() & " ", String.Join(" ", visit("LOGTime"), visit("LOGVersion"), visit("LOGPlatform")))
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RefusedConsentOrShortPasswordCloses()
        Assert.True(Program.Start(False, "FREE").IsDisposed)
        Assert.True(Program.Start(True, "abc").IsDisposed)
    End Sub
End Class

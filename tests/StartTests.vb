Public Class StartTests
    Public Sub New()
        TestDatabase.Reset()
    End Sub

    <Fact>
    Public Sub FreeUserOpensTheMainWindowLogsTheVisitAndShowsToday()
        Dim main = Program.Start(True, "FREE")
        Try
            Assert.False(main.IsDisposed)
            Assert.EndsWith("PRINETEC USER", main.Text)
            Assert.StartsWith(Global.PrineTec.My.MyProject.Application.Info.Copyright, main.Text)
            Assert.Equal(Today, main.DatePicker.Value.Date)
            Assert.Equal(CStr(main.TriodionIndex), main.DialedCoordinator.Text)
            Dim log As New typiconc_QualeNorDataSet
            Call New typiconc_QualeNorDataSetTableAdapters.LOGUsersTableAdapter().Fill(log.LOGUsers)
            Assert.Equal("FREE", Assert.Single(log.LOGUsers.Rows.Cast(Of DataRow)).Item("LOGTime"))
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

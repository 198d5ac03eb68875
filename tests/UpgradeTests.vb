''' <summary>
''' Sets the stored version above the program's own, so the start offers an upgrade. Offer drives
''' that offer: it types the email into any input box and gathers the text of every message box. The
''' tests check three cases. A valid email is logged and the installer log appears. An unreadable
''' version table gives no offer. A malformed email is refused with nothing logged. The database is
''' reset after each test.
''' </summary>
Public Class UpgradeTests
    Implements IDisposable

    ''' <summary>
    ''' AUTOinstall.log in the test assembly's folder: its appearance shows that the installer was
    ''' started.
    ''' </summary>
    Private ReadOnly Installer As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(UpgradeTests).Assembly.Location), "AUTOinstall.log")

    Public Sub New()
        TestDatabase.Reset()
        TestDatabase.Execute("UPDATE `DetailedSSat` SET `dSt-Field1` = '99.0.0.0'")
        IO.File.Delete(Installer)
        ' The working directory becomes the folder where Installer is looked for.
        IO.Directory.SetCurrentDirectory(IO.Path.GetDirectoryName(Installer))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TestDatabase.Reset()
    End Sub

    Private Function Offer(email As String, ByRef messages As String) As HEAD_FORM
        Dim said As String = ""
        Dim main = Program.Start(True, "FREE",
            Sub(dialog)
                If dialog.Controls.OfType(Of TextBox).Any() Then
                    dialog.Controls.OfType(Of TextBox).First().Text = email
                    Program.Click(dialog, "OK")
                Else
                    said &= Program.MessageText(dialog) & vbLf
                    ' Yes accepts the offer where it is given; plain message boxes get OK.
                    Program.Click(dialog, If(dialog.Controls.OfType(Of Button).Any(Function(b) b.Text = "Yes"), "Yes", "OK"))
                End If
            End Sub)
        messages = said
        Return main
    End Function

    <Fact>
    Public Sub AValidEmailIsLoggedAndTheInstallerStarted()
        Dim messages As String = Nothing
        Assert.True(Offer("user@example.org", messages).IsDisposed)
        Assert.Contains("DOWNLOAD AND INSTALL VERSION 99.0.0.0", messages)
        Dim log As New typiconc_QualeNorDataSet
        Call New typiconc_QualeNorDataSetTableAdapters.LOGUsersTableAdapter().Fill(log.LOGUsers)
        Assert.Equal("user@example.org", Assert.Single(log.LOGUsers.Rows.Cast(Of DataRow))("LOGPlatform"))
        TestDatabase.WaitFor(Function() IO.File.Exists(Installer))
    End Sub

    <Fact>
    Public Sub AVersionThatCannotBeReadOffersNoUpgrade()
        ' With the table renamed, the version cannot be read. The Finally block renames it back so
        ' later resets still find it.
        TestDatabase.Execute("RENAME TABLE `DetailedSSat` TO `DetailedSSatAway`")
        Dim messages As String = Nothing
        Try
            Assert.True(Offer("user@example.org", messages).IsDisposed)
        Finally
            TestDatabase.Execute("RENAME TABLE `DetailedSSatAway` TO `DetailedSSat`")
        End Try
        Assert.Contains("DetailedSSat", messages)
        Assert.DoesNotContain("DOWNLOAD AND INSTALL", messages)
        Assert.False(IO.File.Exists(Installer))
    End Sub

    <Fact>
    Public Sub AnInvalidEmailIsRefusedAndNothingLogged()
        Dim messages As String = Nothing
        ' The domain has no top-level part, so the program should refuse it and write nothing to
        ' LOGUsers.
        Assert.True(Offer("user@example", messages).IsDisposed)
        Assert.Contains("Invalid email format.", messages)
        Dim log As New typiconc_QualeNorDataSet
        Call New typiconc_QualeNorDataSetTableAdapters.LOGUsersTableAdapter().Fill(log.LOGUsers)
        Assert.Empty(log.LOGUsers.Rows)
        Assert.False(IO.File.Exists(Installer))
    End Sub
End Class

''' <summary>
''' Prints land as PDFs of the CUPS printer PDF (printer.sh) in ~/PDF.
''' </summary>
Public Class PrintTests
    Implements IDisposable

    ''' <summary>
    ''' Deleted in the constructor so that the single-PDF wait in Printed counts only the file this
    ''' test prints.
    ''' </summary>
    Private Shared ReadOnly Output As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF")
    Private ReadOnly Main As HEAD_FORM

    Public Sub New()
        TestDatabase.Reset()
        ' Ninety lines are enough to overrun one page, so the typicon test can expect at least two
        ' pages with both the first and the last line present.
        Dim troparion = String.Join(vbNewLine, Enumerable.Range(1, 90).Select(Function(i) "Line " & i & " of the troparion"))
        ' TestDatabase.Execute binds @p0 to the first value passed, which here is the troparion
        ' text.
        TestDatabase.Execute("INSERT INTO `DetailedMenaion` (`dM-Index`, `dM-Troparion1`) VALUES (360, @p0)", troparion)
        ' Ties Menaion index 360 and Triodion index 341 under key 7. The index board test expects
        ' these values back as "Menaion Index: 360" and "Troparion1: M".
        TestDatabase.Execute("INSERT INTO `CheckerBoard` (`CBId`, `CBMenaionQ`, `CBTriodionQ`, `CBTrop1`) VALUES (7, 360, 341, 'M')")
        ' Index 341 is the feast that TheFoundDatesShowTheirPrintPreview picks in the Triodion
        ' combo.
        TestDatabase.Execute("INSERT INTO `Triodion` (`T-Index`, `T-Feast`) VALUES (341, 'Feast 341')")
        TestDatabase.Execute("INSERT INTO `SimilarCodeTank` (`SimilarCode`, `RecordDate`) VALUES (7, '2015-12-25')")
        If IO.Directory.Exists(Output) Then IO.Directory.Delete(Output, True)
        ' Program.Start disposes any windows left over from earlier tests and waits until the main
        ' window's Timer1 has stopped.
        Main = Program.Start(True, "MASTER")
        ' Both the closing line of the typicon and the board's Menaion date are read from this
        ' picker value.
        Main.DatePicker.Value = New Date(2026, 12, 25)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
    End Sub

    ''' <summary>The text of the one PDF printed, once CUPS has written it, and its pages.</summary>
    Private Shared Function Printed(ByRef pages As Integer) As String
        ' If a second PDF appears, or none does, WaitFor's final assertion fails after 30 seconds.
        TestDatabase.WaitFor(Function() IO.Directory.Exists(Output) AndAlso IO.Directory.GetFiles(Output, "*.pdf").Length = 1)
        Dim pdf = IO.Directory.GetFiles(Output, "*.pdf")(0)
        Dim text As String = ""
        TestDatabase.WaitFor(
            Function()
                ' The file can exist before CUPS has finished writing it, so pdftotext is retried
                ' until it returns some text.
                Threading.Thread.Sleep(200)
                text = Run("pdftotext", "-layout """ & pdf & """ -")
                Return text.Length > 0
            End Function)
        ' pdfinfo prints a line such as "Pages:     3". Substring(6) drops the six characters of
        ' "Pages:", which leaves "3" after Trim.
        pages = Integer.Parse(Run("pdfinfo", """" & pdf & """").Split({vbLf}, StringSplitOptions.None).First(Function(l) l.StartsWith("Pages:")).Substring(6).Trim())
        Return text
    End Function

    Private Shared Function Run(command As String, arguments As String) As String
        Dim info As New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using process = Diagnostics.Process.Start(info)
            ' Standard output is read to the end before WaitForExit, so the wait starts only after
            ' the tool has closed its output.
            Dim text = process.StandardOutput.ReadToEnd()
            process.WaitForExit()
            Return text
        End Using
    End Function

    <Fact>
    Public Sub TheTypiconPrintsWholeOverItsPages()
        Main.PRINTtypiconBTN.PerformClick()
        Dim pages As Integer
        Dim text = Printed(pages)
        Assert.True(pages >= 2)
        Assert.Contains("Line 1 of the troparion", text)
        Assert.Contains("Line 90 of the troparion", text)
        ' The Nativity's isodikon is longer than a line: it is wrapped, not cut at the margin.
        Assert.Contains("according to the order of Melchizedek", text)
        Assert.Contains("END OF SUGGESTED TYPICON FOR Friday, December 25, 2026", text)
    End Sub

    <Fact>
    Public Sub TheIndexBoardPrintsTheCopiedEntry()
        ' The timer behind Answering keeps firing every 50 ms while BUILD_INDEX_BOARD is shown
        ' modally, so this handler runs many times.
        Using Program.Answering(
            Sub(dialog)
                Dim board = TryCast(dialog, BUILD_INDEX_BOARD)
                ' The Tag marks the board as handled, so copy and print run once. IsDate waits
                ' until the board has filled in its Menaion date.
                If board IsNot Nothing AndAlso IsDate(board.DateOfMenaion.Text) AndAlso board.Tag Is Nothing Then
                    board.Tag = "printed"
                    board.COPYbtn.PerformClick()
                    board.PRNbtn.PerformClick()
                    ' Queued through the message loop, so the dialog closes only after the print
                    ' clicks have returned.
                    board.BeginInvoke(New Action(Sub() board.DialogResult = DialogResult.Cancel))
                ElseIf dialog.Text = "W A R N I N G" Then
                    Program.Click(dialog, "No")
                End If
            End Sub)
            ' The build button is clicked only after its tab has been selected.
            Main.MainTabControl.SelectedTab = Main.TabPage16
            Main.BUILD_INDEX.PerformClick()
        End Using
        Dim pages As Integer
        Dim text = Printed(pages)
        Assert.Contains("MANAION Date: Friday, December 25, 2026", text)
        Assert.Contains("Menaion Index: 360", text)
        Assert.Contains("Troparion1: M", text)
    End Sub

    <Fact>
    Public Sub TheFoundDatesShowTheirPrintPreview()
        Main.TRIODIONFeastComboBox.SelectedValue = 341
        Dim shown As New List(Of String)
        Using Program.Answering(
            Sub(dialog)
                If TypeOf dialog Is LIST_TRIODION Then
                    ' Clicked from the message loop, as the print dialog it opens is modal.
                    If Not shown.Contains("list") Then shown.Add("list") : dialog.BeginInvoke(New Action(AddressOf CType(dialog, LIST_TRIODION).Button1.PerformClick))
                ElseIf TypeOf dialog Is PrintPreviewDialog Then
                    shown.Add("preview")
                    dialog.BeginInvoke(New Action(Sub() dialog.DialogResult = DialogResult.Cancel))
                ElseIf Not shown.Contains("print") Then
                    shown.Add("print")
                    Program.Click(dialog, "OK")
                End If
            End Sub)
            Main.FIND_OCCURENCES.PerformClick()
        End Using
        ' Timer ticks can see the preview more than once before it closes, so only distinct
        ' entries are compared, in the order they first appeared.
        Assert.Equal({"list", "print", "preview"}, shown.Distinct())
    End Sub
End Class

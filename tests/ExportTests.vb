Imports ClosedXML.Excel

Public Class ExportTests
    Implements IDisposable

    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "prinetec-export")
    Private ReadOnly Main As HEAD_FORM

    Public Sub New()
        TestDatabase.Reset()
        TestDatabase.Execute("INSERT INTO `Menaion` (`M-Index`, `M-Feast`, `M-Class`) VALUES (360, 'Nativity', '1'), (361, 'Synaxis', '3')")
        ' Deleted and recreated for each test, so no file from an earlier run can satisfy the
        ' asserts.
        If IO.Directory.Exists(Folder) Then IO.Directory.Delete(Folder, True)
        IO.Directory.CreateDirectory(Folder)
        Main = Program.Start(True, "MASTER")
        ' This is the folder the export's folder dialog returns when it is answered OK.
        Main.FolderBrowserDialog1.SelectedPath = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
    End Sub

    ''' <summary>Clicks the button and answers its folder dialog and its closing message with choice.</summary>
    Private Sub Export(button As Button, choice As String)
        ' The completion message always gets OK; every other dialog, including the folder choice,
        ' gets the caller's answer.
        Using Program.Answering(Sub(dialog) Program.Click(dialog, If(dialog.Text = "Operation Completed", "OK", choice)))
            button.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub ExcelHoldsADayARowOfTheLeapYearWithTheFeastFormattedByItsClass()
        Main.DatePicker.Value = New Date(2024, 6, 1)
        Export(Main.MakeExcelFile, "OK")
        ' The export leaves the picker on the day it started from.
        Assert.Equal(New Date(2024, 6, 1), Main.DatePicker.Value.Date)
        Using book As New XLWorkbook(IO.Path.Combine(Folder, "CALENDAR2024.xlsx"))
            Dim sheet = book.Worksheet(1)
            ' 2024 has 366 days and the sheet has a heading row above them, so the last used row
            ' is 367.
            Assert.Equal(367, sheet.LastRowUsed().RowNumber())
            Assert.Equal(New Date(2024, 12, 31).ToShortDateString, sheet.Cell(367, 1).GetString())
            ' 25 December 2024 is day 360, in row 361.
            Dim nativity = sheet.Cell(361, 4)
            Assert.Equal("Nativity", nativity.GetString())
            Assert.True(nativity.Style.Font.Bold)
            ' Nativity, class '1', is bold red; Synaxis, class '3', in the next row, is black.
            Assert.Equal(XLColor.Red, nativity.Style.Font.FontColor)
            Assert.Equal(XLColor.Black, sheet.Cell(362, 4).Style.Font.FontColor)
            Assert.Equal("Arial", sheet.Cell(100, 9).Style.Font.FontName)
        End Using
    End Sub

    <Fact>
    Public Sub XmlHoldsARecordADayOfTheCommonYearWithItsBoxes()
        Main.DatePicker.Value = New Date(2025, 3, 1)
        Export(Main.MakeXMLBtn, "OK")
        Dim records = XDocument.Load(IO.Path.Combine(Folder, "CalendarXML2025.xml")).Root.Elements("RECORD").ToList()
        Assert.Equal(365, records.Count)
        ' 2025 has no record for the skipped index 60, so 25 December is the 359th record
        ' (zero-based 358), although its calendar index is 360.
        Dim nativity = records(358)
        Assert.Equal(New Date(2025, 12, 25).ToShortDateString, nativity.Element("Date").Value)
        Assert.Equal("Nativity", nativity.Element("FEAST").Value)
        Assert.Contains("Orthros of the Nativity of Our Lord", nativity.Element("TYPICON").Value)
    End Sub
End Class

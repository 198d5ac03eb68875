Imports PrineTec.My

''' <summary>
''' The editing screens, opened as their default instances while the main window shows a day.
''' </summary>
Public Class EditorTests
    Implements IDisposable

    ''' <summary>
    ''' Each editor opens on the indexes that this window's date gives.
    ''' </summary>
    Private ReadOnly Main As HEAD_FORM

    Public Sub New()
        TestDatabase.Reset()
        TestDatabase.Execute("DELETE FROM `DetailedSSat`")
        ' As the later asserts show, Seed fills rows from 1 up to the count and sets the named
        ' column to the column name and the index, for example 'dM-Troparion1 22'.
        TestDatabase.Seed("Menaion", "M-Index", 30, "M-Feast")
        TestDatabase.Seed("DetailedMenaion", "dM-Index", 30, "dM-Troparion1")
        TestDatabase.Seed("Triodion", "T-Index", 30, "T-Feast")
        TestDatabase.Seed("DetailedTriodion", "dt-Index", 30, "dt-Troparion1")
        TestDatabase.Seed("SpecialSun", "SSUN-Index", 30, "SSUN-Feast")
        TestDatabase.Seed("DetailedSSun", "dSS-Index", 30, "dSS-Troparion1")
        TestDatabase.Seed("SpecialSaturday", "SSAT-Index", 30, "SSAT-Feast")
        TestDatabase.Seed("DetailedSSat", "dSt-Index", 30, "dSt-Field1")
        TestDatabase.Seed("AfterCross", "AC-Index", 30, "AC-Feast")
        TestDatabase.Seed("Daily", "D-Index", 7, "D-Troparion1")
        TestDatabase.Seed("DetailedDaily", "dD-Index", 7, "dD-Troparion1")
        TestDatabase.Seed("OCTOECHOS", "OCTO-Index", 8, "OCTO-Troparion")
        ' Eleven Eothena rows are seeded; the short-cycles test expects twelve after it adds one.
        TestDatabase.Seed("Eothena", "EO-Index", 11, "EO-Orthros Gospel")
        ' Row 1's dSt-Field1 is the field VersionRegistration writes the version into, and here it
        ' already holds the running version.
        TestDatabase.Execute("UPDATE `DetailedSSat` SET `dSt-Field1` = @p0 WHERE `dSt-Index` = 1", MyProject.Application.Info.Version.ToString())
        Main = Program.Start(True, "MASTER")
        ' 21 January 2026, a Wednesday: CalendarIndex 21, TriodionIndex 3.
        Main.DatePicker.Value = New Date(2026, 1, 21)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
    End Sub

    ''' <summary>Clicks the box and, in the DETAILED_FIELD it opens, writes the text and saves it back.</summary>
    Private Sub EditInDetailedField(box As TextBox, text As String)
        box.Focus()
        Using Program.Answering(
            Sub(dialog)
                ' Tag marks a dialog once it has been handled, so a later pass over the same
                ' dialog neither overwrites its text nor closes it again.
                If TypeOf dialog Is DETAILED_FIELD AndAlso dialog.Tag Is Nothing Then
                    dialog.Tag = "edited"
                    CType(dialog, DETAILED_FIELD).MODIFIERtxtbx.Text = text
                    ' Closing is queued on the message loop so the modal dialog ends after this
                    ' handler returns. Answering the warning Yes then carries the text back into
                    ' the box.
                    dialog.BeginInvoke(New Action(Sub() dialog.DialogResult = DialogResult.Cancel))
                ElseIf dialog.Text = "W A R N I N G" Then
                    Program.Click(dialog, "Yes")
                End If
            End Sub)
            ' TextBox has no PerformClick, so the protected OnClick is called through reflection
            ' to raise the Click handler that opens DETAILED_FIELD.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
        End Using
        ' This passes only if answering Yes copied the dialog's text into the box.
        Assert.Equal(text, box.Text)
    End Sub

    ''' <summary>Saves with a row's key changed to the next row's, and back: the first save fails and writes nothing.</summary>
    Private Shared Sub SaveFailsOnADuplicateKeyThenSaves(editor As Form, row As DataRowView, key As String, save As ToolStripButton, written As Func(Of Boolean))
        ' Gathers the text of every message shown during the failing save, so the error can be
        ' checked afterwards.
        Dim said As String = ""
        Dim index = row(key)
        ' row(key) is an Object, so + 1 is late-bound. With keys seeded 1 to 30 in a row, index +
        ' 1 is the next row's key; for example, 22 becomes 23.
        row(key) = index + 1
        Using Program.Answering(Sub(dialog) If dialog IsNot editor Then said &= Program.MessageText(dialog) : Program.Click(dialog, "OK"))
            save.PerformClick()
        End Using
        ' The error must mention the duplicate, and the caller's pending edit must not have
        ' reached the database.
        Assert.Contains("Duplicate entry", said)
        Assert.False(written())
        ' Once the key is restored, the same pending edit saves; callers check written after
        ' closing.
        row(key) = index
        save.PerformClick()
    End Sub

    ''' <summary>Closes the screen, answering its question whether to save with No.</summary>
    Private Shared Sub CloseWithoutSaving(editor As Form)
        Using Program.Answering(Sub(dialog) If dialog.Text = "W A R N I N G" Then Program.Click(dialog, "No"))
            ' The editors ask whether to save on closing; answering No leaves the database as the
            ' last save left it.
            editor.Close()
        End Using
        ' Close disposes a form opened with Show, so this confirms the close was not cancelled.
        Assert.True(editor.IsDisposed)
    End Sub

    <Fact>
    Public Sub MenaionEditorStartsOnTheDayFiltersOnSelectionAndSaves()
        Dim editor = MyProject.Forms.BASIC_MENAION
        editor.Show()
        ' 21 January is calendar index 21, so both the Menaion record and the detailed record
        ' start at 21.
        Assert.Equal("21", editor.TextBox1.Text)
        Assert.Equal("21", editor.DM_IndexTextBox.Text)
        ' Moving the Menaion row moves the detailed row with it: row 22 shows detailed troparion
        ' 22.
        editor.MenaionBindingSource.MoveNext()
        Assert.Equal("dM-Troparion1 22", editor.DM_Troparion1TextBox.Text)
        EditInDetailedField(editor.DM_Troparion1TextBox, "Edited troparion")
        Dim written = Function() TestDatabase.ReadTable("DetailedMenaion").Select("[dM-Index] = 22")(0)("dM-Troparion1") = "Edited troparion"
        ' The edit to row 22 is still pending when the duplicate-key save is tried, and written
        ' checks that row's column in the database.
        SaveFailsOnADuplicateKeyThenSaves(editor, editor.MenaionBindingSource.Current, "M-Index", editor.MenaionBindingNavigatorSaveItem, written)
        CloseWithoutSaving(editor)
        ' Still saved after closing with No, so the helper's second save is what wrote it.
        Assert.True(written())
    End Sub

    <Fact>
    Public Sub TriodionEditorStartsOnTheDayAndSaves()
        Dim editor = MyProject.Forms.BASIC_TRIODION
        editor.Show()
        ' This date's TriodionIndex of 3 opens both the Triodion row and its detailed row at 3.
        Assert.Equal("3", editor.T_IndexTextBox.Text)
        Assert.Equal("dt-Troparion1 3", editor.Dt_Troparion1TextBox.Text)
        EditInDetailedField(editor.Dt_Troparion1TextBox, "Edited")
        Dim written = Function() TestDatabase.ReadTable("DetailedTriodion").Select("[dt-Index] = 3")(0)("dt-Troparion1") = "Edited"
        SaveFailsOnADuplicateKeyThenSaves(editor, editor.TriodionBindingSource.Current, "T-Index", editor.TriodionBindingNavigatorSaveItem, written)
        CloseWithoutSaving(editor)
        Assert.True(written())
    End Sub

    <Fact>
    Public Sub SpecialSundayAndSaturdayEditorsStartOnTheDayAndSave()
        Dim sunday = MyProject.Forms.BASIC_SSUN
        sunday.Show()
        Assert.Equal("dSS-Troparion1 21", sunday.DSS_Troparion1TextBox.Text)
        EditInDetailedField(sunday.DSS_Troparion1TextBox, "Sunday edit")
        ' Saved before closing, because closing answers the save question No.
        sunday.SpecialSunBindingNavigatorSaveItem.PerformClick()
        CloseWithoutSaving(sunday)
        Dim saturday = MyProject.Forms.BASIC_SSAT
        saturday.Show()
        Assert.Equal("21", saturday.SSAT_IndexTextBox.Text)
        Assert.Equal("dSt-Field1 21", saturday.DSt_Field1TextBox.Text)
        ' Typed straight into the bound box, without going through the detailed-field dialog.
        saturday.SSAT_FeastTextBox.Text = "Saturday edit"
        saturday.SpecialSaturdayBindingNavigatorSaveItem.PerformClick()
        CloseWithoutSaving(saturday)
        Assert.Equal("Sunday edit", TestDatabase.ReadTable("DetailedSSun").Select("[dSS-Index] = 21")(0)("dSS-Troparion1"))
        Assert.Equal("Saturday edit", TestDatabase.ReadTable("SpecialSaturday").Select("[SSAT-Index] = 21")(0)("SSAT-Feast"))
    End Sub

    <Fact>
    Public Sub ShortCyclesEditorStartsOnTheDayToneAndEothinonAndSaves()
        Dim editor = MyProject.Forms.BASIC_SHORT_CYCLES
        editor.Show()
        ' Wednesday is day 3 of DayOfWeek, D-Index 4, and its detailed row dD-Index 3.
        Assert.Equal("4", editor.D_IndexTextBox.Text)
        Assert.Equal("dD-Troparion1 3", editor.DD_Troparion1TextBox.Text)
        ' The Octoechos row follows the main window's tone, and the Eothena row follows its
        ' Eothina value.
        Assert.Equal(Main.Calculated_Tone.Text, editor.OCTO_IndexTextBox.Text)
        Assert.Equal(CStr(Main.Eothina), editor.EO_IndexTextBox.Text)
        editor.D_Troparion1TextBox.Text = "Daily edit"
        editor.SaveDAILY.PerformClick()
        ' A new Daily row has no D-Index yet: it names no day and shows no detailed row.
        editor.BindingNavigatorAddNewItem2.PerformClick()
        ' Timer.OnTick is protected; calling it runs Timer1's handler once, right now, instead of
        ' waiting for the interval.
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(editor.Timer1, {EventArgs.Empty})
        Assert.Equal(0, editor.DetailedDailyBindingSource.Count)
        ' + on the Eothina navigator adds a row of its own, leaving the row shown before as it was.
        editor.BindingNavigatorAddNewItem1.PerformClick()
        ' Index 12 is one above the eleven seeded rows, so this save adds a row.
        editor.EO_IndexTextBox.Text = "12"
        editor.EO_Orthros_GospelTextBox.Text = "New gospel"
        editor.SaveEOTHENA.PerformClick()
        CloseWithoutSaving(editor)
        Assert.Equal("Daily edit", TestDatabase.ReadTable("Daily").Select("[D-Index] = 4")(0)("D-Troparion1"))
        Dim eothina = TestDatabase.ReadTable("Eothena")
        ' 11 seeded rows plus 1 added makes 12, and the row for Main.Eothina keeps its seeded
        ' text.
        Assert.Equal(12, eothina.Rows.Count)
        Assert.Equal("EO-Orthros Gospel " & Main.Eothina, eothina.Select("[EO-Index] = " & Main.Eothina)(0)("EO-Orthros Gospel"))
        Assert.Equal("New gospel", eothina.Select("[EO-Index] = 12")(0)("EO-Orthros Gospel"))
    End Sub

    <Fact>
    Public Sub AfterCrossEditorStartsOnTheDayAndSaves()
        ' 21 September 2026 is the first day of the after-Cross cycle.
        Main.DatePicker.Value = New Date(2026, 9, 22)
        Dim editor = MyProject.Forms.BASIC_AC
        editor.Show()
        ' 22 September is the second day of the cycle, so the index is 2.
        Assert.Equal("2", editor.AC_IndexTextBox.Text)
        editor.AC_FeastTextBox.Text = "After-Cross edit"
        editor.AfterCrossBindingNavigatorSaveItem.PerformClick()
        CloseWithoutSaving(editor)
        Assert.Equal("After-Cross edit", TestDatabase.ReadTable("AfterCross").Select("[AC-Index] = 2")(0)("AC-Feast"))
    End Sub

    <Fact>
    Public Sub DetailedFieldColoursAndUnderlinesTheSelection()
        Dim field = MyProject.Forms.DETAILED_FIELD
        field.MODIFIERtxtbx.Text = "Glory to God"
        field.Show()
        ' Selects 'Glory', characters 0 to 4.
        field.MODIFIERtxtbx.Select(0, 5)
        field.REDToolStripMenuItem.PerformClick()
        field.UNDERLINEToolStripMenuItem.PerformClick()
        Assert.Equal(Drawing.Color.Red, field.MODIFIERtxtbx.SelectionColor)
        Assert.True(field.MODIFIERtxtbx.SelectionFont.Underline)
        ' 'God' starts at character 9, outside the formatted selection, so it keeps the plain
        ' font.
        field.MODIFIERtxtbx.Select(9, 3)
        Assert.False(field.MODIFIERtxtbx.SelectionFont.Underline)
        field.Dispose()
    End Sub

    <Fact>
    Public Sub VersionRegistrationWritesTheVersionAndLogWarningYesAccepts()
        ' Set to another value first, so the assert below proves the form wrote the version.
        TestDatabase.Execute("UPDATE `DetailedSSat` SET `dSt-Field1` = 'old' WHERE `dSt-Index` = 1")
        Dim registration = MyProject.Forms.VersionRegistration
        registration.Show()
        ' The form does its work and disposes itself during Show.
        Assert.True(registration.IsDisposed)
        Assert.Equal(MyProject.Application.Info.Version.ToString(), TestDatabase.ReadTable("DetailedSSat").Select("[dSt-Index] = 1")(0)("dSt-Field1"))

        ' Cleared first, so only the Yes button can make it true.
        Main.AcceptKEEPINGYourDATA = False
        Dim warning = MyProject.Forms.LOGWarning
        warning.Show()
        Assert.StartsWith("PRINETEC  VERSION", warning.LOGRichTextBox.Text)
        warning.LOGYesButton.PerformClick()
        Assert.True(Main.AcceptKEEPINGYourDATA)
    End Sub
End Class

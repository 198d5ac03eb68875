''' <summary>
''' Loads the CheckerBoard table when the form opens, and on the button click builds a distinct
''' value list for each of twenty text boxes, one list box per text box. The click handler clears
''' every list, then steps the binding source through each row and calls FillTheList once per text
''' box and list pair, so each list collects values from all rows.
''' </summary>
Public Class LIST_USED_SYMBOLS

    Private Sub USED_SYMBOLS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the fill throws, only the message is shown and the form still opens, possibly
            ' with no rows.
            Me.CheckerBoardTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.CheckerBoard)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.Cursor = Cursors.WaitCursor

        Orthros.Items.Clear()
        Liturgy.Items.Clear()
        Antiphons.Items.Clear()
        Isodhikon.Items.Clear()
        Trop1.Items.Clear()
        Trop2.Items.Clear()
        Trop3.Items.Clear()
        Titular.Items.Clear()
        Kondakion.Items.Clear()
        Trisagion.Items.Clear()
        Epistle.Items.Clear()
        Gospel.Items.Clear()
        Hirmos.Items.Clear()
        Kinonikon.Items.Clear()
        PCommunion.Items.Clear()
        Apolysis.Items.Clear()
        Special.Items.Clear()
        AliEpistle.Items.Clear()
        AliGospel.Items.Clear()
        VPReadings.Items.Clear()


        ' With zero rows the loop is skipped and all lists stay empty.
        For i As Integer = 0 To Me.CheckerBoardBindingSource1.Count - 1
            Me.CheckerBoardBindingSource1.Position = i

            Call FillTheList(Me.CBOrthrosTextBox, Orthros)
            Call FillTheList(Me.CBLiturgyTextBox, Liturgy)
            Call FillTheList(Me.CBAntiphonsTextBox, Antiphons)
            Call FillTheList(Me.CBIsodhikonTextBox, Isodhikon)
            Call FillTheList(Me.CBTrop1TextBox, Trop1)

            Call FillTheList(Me.CBTrop2TextBox, Trop2)
            Call FillTheList(Me.CBTrop3TextBox, Trop3)

            Call FillTheList(Me.CBTitularTextBox, Titular)
            Call FillTheList(Me.CBKondakionTextBox, Kondakion)

            Call FillTheList(Me.CBHirmosTextBox, Hirmos)
            Call FillTheList(Me.CBEpistleTextBox, Epistle)
            Call FillTheList(Me.CBGospelTextBox, Gospel)

            Call FillTheList(Me.CBTrisagionTextBox, Trisagion)

            Call FillTheList(Me.CBKinonikonTextBox, Kinonikon)
            Call FillTheList(Me.CBPostComTextBox, PCommunion)
            Call FillTheList(Me.CBApolysisTextBox, Apolysis)

            Call FillTheList(Me.CBSpecialTextBox, Special)

            Call FillTheList(Me.CBEmpty1TextBox, AliEpistle)
            Call FillTheList(Me.CBEmpty2TextBox, AliGospel)
            Call FillTheList(Me.CBEmpty3TextBox, VPReadings)

            ' The row index goes into the title bar as progress; the Integer is implicitly
            ' converted to text.
            Me.Text = i

        Next i

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub FillTheList(ByVal Data As TextBox, ByVal BoxList As ListBox)

        ' Blank or whitespace-only values are skipped.
        If (Data.Text.Trim.Length > 0) Then
            ' Trimming and upper-casing make " abc" and "ABC" the same entry, "ABC", so the
            ' Contains check below treats them as duplicates.
            Dim mData As String = Data.Text.Trim.ToUpper

            If (Not BoxList.Items.Contains(mData)) Then
                BoxList.Items.Add(mData)
            End If
        End If

    End Sub

    Private Sub USED_SYMBOLS_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Me.Dispose()

    End Sub

End Class

''' <summary>
''' Lists the SimilarCodeTank records whose SimilarCode matches HEAD_FORM's CheckerBoard_Id, sorted
''' ascending and titled with HEAD_FORM's chosen date and feast. Clicking a cell sends this form's
''' record date back to HEAD_FORM and closes. Printing draws the whole form as one bitmap centred on
''' the page.
''' </summary>
Public Class LIST_TRIODION

    Private Sub LIST_TRIODION_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A failed fill is only reported, so the title, filter and sort below still run on
            ' whatever the table holds.
            Me.SimilarCodeTankTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.SimilarCodeTank)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Me.Text = MonthName(HEAD_FORM.DatePicker.Value.Month, True) & "-" & HEAD_FORM.DatePicker.Value.Day & " With the " & HEAD_FORM.TRIODIONFeastComboBox.Text
        ' The code text is pasted into the filter expression as is, so "42" yields [SimilarCode] =
        ' 42.
        Me.SimilarCodeTankBindingSource.Filter = "[SimilarCode] = " & HEAD_FORM.CheckerBoard_Id.Text
        Me.SimilarCodeTankBindingSource.Sort = "SimilarCode asc"
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Me.PrintDocument1.DefaultPageSettings.Landscape = False
        Me.PrintDocument1.DefaultPageSettings.Margins.Left = 50
        Me.PrintDocument1.DefaultPageSettings.Margins.Right = 50
        Me.PrintDocument1.DefaultPageSettings.Margins.Top = 80
        Me.PrintDocument1.DefaultPageSettings.Margins.Bottom = 50
        ' Clearing the selection keeps highlighted rows out of the captured image.
        SimilarCodeTankDataGridView.ClearSelection()
        Dim ScreenCapture As Bitmap
        Dim X, Y As Integer
        ScreenCapture = New Bitmap(Me.Width, Me.Height)
        ' Centres the form on the paper, e.g. an 850-wide page and a 600-wide form give X = 425 -
        ' 300 = 125.
        X = CInt((PrintDocument1.DefaultPageSettings.PaperSize.Width / 2) - (ScreenCapture.Width / 2))
        Y = CInt((PrintDocument1.DefaultPageSettings.PaperSize.Height / 2) - (ScreenCapture.Height / 2))
        Me.DrawToBitmap(ScreenCapture, New Rectangle(0, 0, Me.Width, Me.Height))
        e.Graphics.DrawImage(ScreenCapture, X, Y)
        ScreenCapture.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            ' The preview opens only after the print dialog returns OK, but the form closes either
            ' way.
            Me.PrintPreviewDialog1.ShowDialog()
        End If
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub SimilarCodeTankDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SimilarCodeTankDataGridView.CellClick
        ' Takes the date from RecordDateDateTimePicker rather than from the clicked cell itself.
        HEAD_FORM.DatePicker.Value = Me.RecordDateDateTimePicker.Value
        Me.Close()
    End Sub

    Private Sub LIST_TRIODION_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
End Class

' Loads the CheckerBoard table, shows any load error in a message box, then selects the first
' combo entry and starts the timer.
Partial Public Class BUILD_INDEX_BOARD
    Inherits System.Windows.Forms.Form

    Private Sub BuildTheBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.CheckerBoardTableAdapter1.Fill(Me.Typiconc_QualeNorDataSet.CheckerBoard)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        ' Runs even when the fill fails, because the Try covers only the fill; an empty combo
        ' would throw here.
        MClassCombo.SelectedIndex = 0
        Timer1.Start()

    End Sub
End Class

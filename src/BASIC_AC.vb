''' <summary>
''' LOADS THE AFTERCROSS TABLE INTO THE BOUND FORM, STARTS AT THE ROW HEAD_FORM POINTS TO, OPENS
''' GOSPEL TEXT IN DETAILED_FIELD, AND SAVES THROUGH ONE NAVIGATOR HANDLER, ALSO OFFERED ON CLOSE.
''' </summary>
Public Class BASIC_AC
    Sub New()
        InitializeComponent()
    End Sub
    Private Sub BASIC_AC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.AfterCrossTableAdapter1.Fill(Me.Typiconc_QualeNorDataSet.AfterCross)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' INDEX IS 1-BASED AND POSITION 0-BASED, SO INDEX 3 GIVES POSITION 2.
        AfterCrossBindingSource1.Position = HEAD_FORM.AfterCrossFeastIndex - 1  ' SET POINTER TO PREVIOUS SECTION'S AC_ENTRY
    End Sub
    Private Sub BASIC_AC_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' ANSWERING NO CLOSES WITHOUT SAVING.
        If MsgBox("DO YOU WANT TO SAVE?", MsgBoxStyle.YesNo, "W A R N I N G") = vbYes Then AfterCrossBindingNavigatorSaveItem.PerformClick()
    End Sub
    Private Sub AC_Gospel_TextTextBox_click(sender As Object, e As EventArgs) Handles AC_Gospel_TextTextBox.Click
        DETAILED_FIELD.MODIFIERtxtbx.Text = AC_Gospel_TextTextBox.Text
        ' MODAL, SO DISPOSE RUNS ONLY AFTER THE DIALOG CLOSES.
        DETAILED_FIELD.ShowDialog(AC_Gospel_TextTextBox)
        DETAILED_FIELD.Dispose()
    End Sub
    Private Sub AfterCrossBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles AfterCrossBindingNavigatorSaveItem.Click
        Me.Validate()
        ' COMMITS THE CURRENT ROW SO UPDATE SEES ITS EDITS.
        Me.AfterCrossBindingSource1.EndEdit()
        Me.AfterCrossTableAdapter1.Update(Me.Typiconc_QualeNorDataSet.AfterCross)
    End Sub
End Class

''' <summary>
''' On load, fills the DetailedSSat table, moves to its first row, puts the application's product
''' version in DSt_Field1TextBox, commits pending edits, saves the table through the adapter, then
''' closes itself.
''' </summary>
Public Class VersionRegistration


    Private Sub VersionRegistration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.DetailedSSatTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedSSat)
            Me.DetailedSSatBindingSource.MoveFirst()
            DSt_Field1TextBox.Text = Application.ProductVersion
            Me.Validate()
            Me.DetailedSSatBindingSource.EndEdit()
            Me.DetailedSSatTableAdapter.Update(Me.Typiconc_QualeNorDataSet.DetailedSSat)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Runs after the Try block whether or not it failed, so the form always closes; any error
        ' is only shown in a message box first.
        Me.Close()
    End Sub
End Class

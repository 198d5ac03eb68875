Public Class USERS_LOG

    Private Sub USERS_LOG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.LOGUsersTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.LOGUsers)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' LOGIndex grows with each logged connection, so the newest entry is the last row. The name
        ' is not in brackets: Mono's BindingSource looks the sort column up by its bare name.
        Me.LOGUsersBindingSource.Sort = "LOGIndex asc"
    End Sub

End Class

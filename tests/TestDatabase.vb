Imports MySqlConnector

''' <summary>
''' The test database (prinetec_test, made by db/server.sh): emptied before each test class, with the
''' version row the start needs.
''' </summary>
Public Module TestDatabase

    Public Sub Execute(sql As String, ParamArray values As Object())
        Using connection As New MySqlConnection(Configuration.ConfigurationManager.ConnectionStrings("PrineTec").ConnectionString)
            connection.Open()
            Using command As New MySqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Reset()
        For Each definition In typiconc_QualeNorDataSet.TableColumns
            Execute("DELETE FROM `" & definition(0) & "`")
        Next
        Execute("INSERT INTO `DetailedSSat` (`dSt-Index`, `dSt-Field1`) VALUES (1, @p0)", Global.PrineTec.My.MyProject.Application.Info.Version.ToString())
    End Sub

    ''' <summary>Pumps messages until the condition holds (or 30 seconds pass).</summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = Now.AddSeconds(30)
        While Not condition() And Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(condition())
    End Sub
End Module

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

    ''' <summary>The table as the database holds it, read through the program's adapter.</summary>
    Public Function ReadTable(name As String) As DataTable
        Dim data As New typiconc_QualeNorDataSet
        Dim adapter = CType(Activator.CreateInstance(GetType(typiconc_QualeNorDataSet).Assembly.GetType("PrineTec.typiconc_QualeNorDataSetTableAdapters." & name & "TableAdapter")), typiconc_QualeNorDataSetTableAdapters.TableAdapter)
        adapter.Fill(data.Tables(name))
        Return data.Tables(name)
    End Function

    ''' <summary>Rows 1 to count of the table, each text column holding "column n".</summary>
    Public Sub Seed(table As String, key As String, count As Integer, ParamArray texts As String())
        Dim values As New List(Of Object)
        Dim rows As New List(Of String)
        For i = 1 To count
            Dim row As New List(Of String)
            Dim index = i
            For Each value In {CObj(index)}.Concat(texts.Select(Function(t) CObj(t & " " & index)))
                row.Add("@p" & values.Count)
                values.Add(value)
            Next
            rows.Add("(" & String.Join(", ", row) & ")")
        Next
        Execute("INSERT INTO `" & table & "` (`" & String.Join("`, `", {key}.Concat(texts)) & "`) VALUES " & String.Join(", ", rows), values.ToArray())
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

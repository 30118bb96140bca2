Imports Mono.Data.Sqlite

''' <summary>
''' Sets up and reads the program's database file (clsConn.strCon) straight through SQLite, beside
''' the program's own OleDb path under test.
''' </summary>
Public Module Db

    Public Function DbFile() As String
        Return LanroBex.clsConn.strCon.Substring(LanroBex.clsConn.strCon.IndexOf("Data Source=") + 12)
    End Function

    ''' <summary>Runs sql with ? parameters; returns the rows of a query.</summary>
    Public Function Sql(ByVal text As String, ByVal ParamArray args() As Object) As DataTable
        If Not IO.File.Exists(DbFile()) Then
            LanroBex.clsConn.ConnectDBsql(LanroBex.clsConn.DBConn)
            LanroBex.clsConn.DBConn.Close()
        End If
        Using conn As New SqliteConnection("Data Source=" & DbFile()), cmd As New SqliteCommand(text, conn)
            conn.Open()
            For Each a In args
                cmd.Parameters.Add(New SqliteParameter With {.Value = a})
            Next
            Dim table As New DataTable
            Using reader = cmd.ExecuteReader()
                table.Load(reader)
            End Using
            Return table
        End Using
    End Function

End Module

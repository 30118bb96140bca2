''' <summary>
''' The program's database: the file named by strCon, beside the program.
''' </summary>
Module clsConn
    Public strCon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LanroBex.mdb")
    Public DBConn As New OleDb.OleDbConnection(strCon)

    ''' <summary>
    ''' Opens conn on the program's database unless it is open already.
    ''' </summary>
    Public Sub ConnectDBsql(ByVal conn As OleDb.OleDbConnection)
        If conn.State = ConnectionState.Closed Then conn.Open()
    End Sub

    ''' <summary>
    ''' Writes one row to the system log: who opened which screen, and when.
    ''' </summary>
    Public Sub InsertSystemLog(ByVal user As String, ByVal formText As String, ByVal bag As String)
        Dim conn As New OleDb.OleDbConnection(strCon)
        conn.Open()
        Dim cmd As New OleDb.OleDbCommand("INSERT INTO SYSTEMLOG (USERNAME, FORMTEXT, USERBAG, LOGTIME) VALUES (?, ?, ?, ?)", conn)
        cmd.Parameters.AddWithValue("@USERNAME", user)
        cmd.Parameters.AddWithValue("@FORMTEXT", formText)
        cmd.Parameters.AddWithValue("@USERBAG", bag)
        cmd.Parameters.AddWithValue("@LOGTIME", Now)
        cmd.ExecuteNonQuery()
        conn.Close()
    End Sub
End Module

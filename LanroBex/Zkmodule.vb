''' <summary>
''' Writes what the download dialogs read from a time clock into the database: one attendance
''' record (CHECKINOUT), one fingerprint template (TEMPLATE) or a user's name (USERINFO). Each
''' method returns True when its row was written and False when it was not, for example a record
''' or template that is already in the database.
''' </summary>
Public Class Zkmodule
    ''' <summary>
    ''' One attendance record of the clock.
    ''' </summary>
    Public Function INserUserINFO(ByVal Badgenumber As String, ByVal VerifyCode As String, ByVal SensorId As String, ByVal CheckTime As DateTime, ByVal CheckType As String, ByVal WorkCode As String) As Boolean
        Return Execute("INSERT INTO CHECKINOUT (Badgenumber, CHECKTIME, CHECKTYPE, VERIFYCODE, SENSORID, WorkCode) VALUES (?, ?, ?, ?, ?, ?)", Badgenumber, CheckTime, CheckType, VerifyCode, SensorId, WorkCode) > 0
    End Function

    ''' <summary>
    ''' One fingerprint template read through zkemkeeper.
    ''' </summary>
    Public Function INserUserINFOFB(ByVal Badgenumber As String, ByVal SensorId As String, ByVal FingerId As Integer, ByVal Privilege As Integer, ByVal Template As Byte()) As Boolean
        Return Execute("INSERT INTO TEMPLATE (Badgenumber, FINGERID, SENSORID, Privilege, TEMPLATE) VALUES (?, ?, ?, ?, ?)", Badgenumber, FingerId, SensorId, Privilege, Template) > 0
    End Function

    ''' <summary>
    ''' One fingerprint template read from a G-series clock, stored with the machine type.
    ''' </summary>
    Public Function INserUserINFOFBG8(ByVal Badgenumber As String, ByVal MachineType As String, ByVal SensorId As String, ByVal FingerId As Integer, ByVal TmpLength As Integer, ByVal Template As Byte()) As Boolean
        Return Execute("INSERT INTO TEMPLATE (Badgenumber, FINGERID, MachineType, SENSORID, TmpLength, TEMPLATE) VALUES (?, ?, ?, ?, ?, ?)", Badgenumber, FingerId, MachineType, SensorId, TmpLength, Template) > 0
    End Function

    ''' <summary>
    ''' Sets the name of the employee with this badge number, adding the employee when there is none.
    ''' </summary>
    Public Function INserUserINFOName(ByVal Badgenumber As String, ByVal Name As String) As Boolean
        If Execute("UPDATE USERINFO SET Name = ? WHERE Badgenumber = ?", Name, Badgenumber) > 0 Then Return True
        Return Execute("INSERT INTO USERINFO (Badgenumber, Name) VALUES (?, ?)", Badgenumber, Name) > 0
    End Function

    Public Function INserUserNameZk(ByVal Badgenumber As String, ByVal Name As String) As Boolean
        Return INserUserINFOName(Badgenumber, Name)
    End Function

    ''' <summary>
    ''' Runs one statement with its ? parameters and returns the rows it changed, or 0 when it fails.
    ''' </summary>
    Private Function Execute(ByVal strSql As String, ByVal ParamArray values() As Object) As Integer
        Dim Conn As New OleDb.OleDbConnection(clsConn.strCon)
        Try
            Conn.Open()
            Dim cmd As New OleDb.OleDbCommand(strSql, Conn)
            For Each value As Object In values
                cmd.Parameters.AddWithValue("?", value)
            Next
            Return cmd.ExecuteNonQuery()
        Catch ex As Exception
            Return 0
        Finally
            Conn.Close()
        End Try
    End Function
End Class

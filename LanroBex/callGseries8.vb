''' <summary>
''' Native entry points exported by SBXPCDLL.dll, the G8 clocks' SDK, in the form of callSeries2.
''' The bodies stay empty because each call goes to the DLL, which is loaded on first use. Every
''' function reports its outcome as a Boolean; the ByRef numbers and strings receive one record per
''' Get... call after the matching Read... call.
''' </summary>
Public Class callGseries8
    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function OpenCommPort(ByVal dwMachineNumber As Integer, ByVal dwBaudRate As Integer, ByVal dwCommPort As Integer, ByVal lpszIPAddress As String, ByVal dwPortNumber As Integer, ByVal dwPassWord As Integer, ByVal dwConnectType As Integer) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Sub CloseCommPort()
    End Sub

    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function EnableDevice(ByVal dwMachineNumber As Integer, ByVal bFlag As Integer) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function ReadAllGLogData(ByVal dwMachineNumber As Integer) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function GetAllGLogData(ByVal dwMachineNumber As Integer, ByRef dwTMachineNumber As Integer, ByRef dwEnrollNumber As Integer, ByRef dwEMachineNumber As Integer, ByRef dwVerifyMode As Integer, ByRef dwYear As Integer, ByRef dwMonth As Integer, ByRef dwDay As Integer, ByRef dwHour As Integer, ByRef dwMinute As Integer, ByRef dwSecond As Integer) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function ReadAllUserID(ByVal dwMachineNumber As Integer) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function GetAllUserID(ByVal dwMachineNumber As Integer, ByRef dwEnrollNumber As Integer, ByRef dwEMachineNumber As Integer, ByRef dwBackupNumber As Integer, ByRef dwMachinePrivilege As Integer, ByRef dwEnable As Integer) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function GetEnrollData(ByVal dwMachineNumber As Integer, ByVal dwEnrollNumber As Integer, ByVal dwEMachineNumber As Integer, ByVal dwBackupNumber As Integer, ByRef dwMachinePrivilege As Integer, ByRef dwEnrollData As String, ByRef dwPassWord As Integer) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function GetUserName(ByVal DeviceKind As Integer, ByVal dwMachineNumber As Integer, ByVal dwEnrollNumber As Integer, ByVal dwEMachineNumber As Integer, ByRef lpszUserName As String) As Boolean
    End Function
End Class

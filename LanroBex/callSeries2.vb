' Declares shared entry points into the native SB100BPCDLL.dll for TCP/IP connection, reading
' attendance logs, enabling the device, and reading status, serial number and product code, as
' well as changing privileges. The bodies are empty because DllImport routes each call to the
' native export of the same name. Each call reports its outcome as a Boolean, which is marshalled
' from a 4-byte native value by default.
Imports System.Runtime.InteropServices
Public Class callSeries2
    '****Communication****
    <DllImportAttribute("SB100BPCDLL.dll")> _
        Public Shared Function ConnectTcpip(ByVal dwMachineNumber As Integer, ByVal lpszIPAddress As String, ByVal dwPortNumber As Integer, ByVal dwPassWord As Integer) As Boolean
    End Function

    <DllImportAttribute("SB100BPCDLL.dll")> _
    Public Shared Function ReadAllGLogData(ByVal dwMachineNumber As Integer) As Boolean
    End Function

    ''' <summary>
    ''' VB Long is 64-bit, so these Long parameters are passed as 64-bit values, while ConnectTcpip
    ''' and ReadAllGLogData pass 32-bit Integers. The native signature decides which width the DLL
    ''' reads.
    ''' </summary>
    <DllImportAttribute("SB100BPCDLL.dll")> _
    Public Shared Function GetAllGLogData(ByVal dwMachineNumber As Long, ByVal dwTMachineNumber As Long, ByVal dwEnrollNumber As Long, ByVal dwEMachineNumber As Long, ByVal dwVerifyMode As Long, ByVal dwYear As Long, ByVal dwMonth As Long, ByVal dwDay As Long, ByVal dwHour As Long, ByVal dwMinute As Long) As Boolean
    End Function

    <DllImportAttribute("SB100BPCDLL.dll")> _
    Public Shared Function EnableDevice(ByVal dwMachineNumber As Long, ByVal bFlag As Long) As Boolean
    End Function

    <DllImportAttribute("SB100BPCDLL.dll")> _
    Public Shared Function GetDeviceStatus(ByVal dwMachineNumber As Long, ByVal dwStatus As Long, ByVal dwValue As Long) As Boolean
    End Function

    ''' <summary>
    ''' No CharSet is given, so this String is marshalled as an ANSI string.
    ''' </summary>
    <DllImportAttribute("SB100BPCDLL.dll")> _
     Public Shared Function GetSerialNumber(ByVal dwMachineNumber As Long, ByVal lpszSerialNumber As String) As Boolean
    End Function

    <DllImportAttribute("SB100BPCDLL.dll")> _
     Public Shared Function ModifyPrivilege(ByVal dwMachineNumber As Long, ByVal dwEnrollNumber As Long, ByVal dwEMachineNumber As Long, ByVal dwBackupNumber As Long, ByVal dwMachinePrivilege As Long) As Boolean
    End Function

    <DllImportAttribute("SB100BPCDLL.dll")> _
     Public Shared Function GetProductCode(ByVal dwMachineNumber As Long, ByVal lpszProductCode As String) As Boolean
    End Function

End Class

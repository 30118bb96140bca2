''' <summary>
''' The G8 SDK's clock and user-removal entry points in SBXPCDLL.dll, which the machines screen
''' calls; the rest of callGseries8 is in callGseries8.vb.
''' </summary>
Partial Public Class callGseries8
    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function GetDeviceTime(ByVal dwMachineNumber As Integer, ByRef dwYear As Integer, ByRef dwMonth As Integer, ByRef dwDay As Integer, ByRef dwHour As Integer, ByRef dwMinute As Integer, ByRef dwDayOfWeek As Integer) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function SetDeviceTime(ByVal dwMachineNumber As Integer) As Boolean
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("SBXPCDLL.dll")> _
    Public Shared Function DeleteEnrollData(ByVal dwMachineNumber As Integer, ByVal dwEnrollNumber As Integer, ByVal dwEMachineNumber As Integer, ByVal dwBackupNumber As Integer) As Boolean
    End Function
End Class

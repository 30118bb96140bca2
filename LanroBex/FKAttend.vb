''' <summary>
''' Native entry points exported by FKAttend.dll, the G6 clocks' SDK. FK_ConnectNet returns the
''' handle that the other functions take (0 when it cannot connect); the others return one of the
''' FK_ENUMERRORCODE values, RUN_SUCCESS on success.
''' </summary>
Module FKAttend
    ''' <summary>
    ''' Negative values are failures and 1 is success; -13 has no member, and ReturnResultPrint
    ''' reports it, like any value not listed, as Unknown error.
    ''' </summary>
    Public Enum FK_ENUMERRORCODE
        RUN_SUCCESS = 1
        ''' <summary>
        ''' Zero is a failure here, not success, so test a result with = RUN_SUCCESS rather than
        ''' treating 0 or any non-negative value as success.
        ''' </summary>
        RUNERR_NOSUPPORT = 0
        RUNERR_UNKNOWNERROR = -1
        RUNERR_NO_OPEN_COMM = -2
        RUNERR_WRITE_FAIL = -3
        RUNERR_READ_FAIL = -4
        RUNERR_INVALID_PARAM = -5
        RUNERR_NON_CARRYOUT = -6
        RUNERR_DATAARRAY_END = -7
        RUNERR_DATAARRAY_NONE = -8
        RUNERR_MEMORY = -9
        RUNERR_MIS_PASSWORD = -10
        RUNERR_MEMORYOVER = -11
        RUNERR_DATADOUBLE = -12
        RUNERR_MANAGEROVER = -14
        RUNERR_FPDATAVERSION = -15
    End Enum

    ''' <summary>
    ''' DllImport with default settings marshals each String as an ANSI string, and FKAttend.dll is
    ''' loaded on the first call through the DLL search path, so a missing DLL fails only then, with
    ''' DllNotFoundException.
    ''' </summary>
    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_ConnectNet(ByVal anMachineNo As Integer, ByVal astrIpAddress As String, ByVal anNetPort As Integer, ByVal anTimeOut As Integer, ByVal anProtocolType As Integer, ByVal anNetPassword As Integer, ByVal anLicense As Integer) As Integer
    End Function

    ''' <summary>
    ''' Being a Sub, it gives no result code, so a failed disconnect cannot be seen from the caller.
    ''' </summary>
    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Sub FK_DisConnect(ByVal anHandleIndex As Integer)
    End Sub

    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_EnableDevice(ByVal anHandleIndex As Integer, ByVal anEnableFlag As Integer) As Integer
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_ReadAllUserID(ByVal anHandleIndex As Integer) As Integer
    End Function

    ''' <summary>
    ''' Each ByRef Integer is passed as a pointer, so the DLL writes the enroll number, backup
    ''' number, privilege and enable flag straight into the caller's four variables.
    ''' </summary>
    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_GetAllUserID(ByVal anHandleIndex As Integer, ByRef apnEnrollNumber As Integer, ByRef apnBackupNumber As Integer, ByRef apnMachinePrivilege As Integer, ByRef apnEnableFlag As Integer) As Integer
    End Function

    ''' <summary>
    ''' The ByRef String goes out as an ANSI string and comes back as a new .NET string in the
    ''' caller's variable.
    ''' </summary>
    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_GetEnrollDataWithString(ByVal anHandleIndex As Integer, ByVal anEnrollNumber As Integer, ByVal anBackupNumber As Integer, ByRef apnMachinePrivilege As Integer, ByRef apstrEnrollData As String) As Integer
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_GetUserName(ByVal anHandleIndex As Integer, ByVal anEnrollNumber As Integer, ByRef apstrUserName As String) As Integer
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_LoadGeneralLogData(ByVal anHandleIndex As Integer, ByVal anReadMark As Integer) As Integer
    End Function

    ''' <summary>
    ''' The log time comes back as an OLE Automation date. It is marked Out so that the caller's
    ''' unset Date is not converted on the way in.
    ''' </summary>
    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_GetGeneralLogData(ByVal anHandleIndex As Integer, ByRef apnEnrollNumber As Integer, ByRef apnVerifyMode As Integer, ByRef apnInOutMode As Integer, <System.Runtime.InteropServices.Out()> ByRef apnDateTime As Date) As Integer
    End Function

    ''' <summary>
    ''' The Out Date receives an OLE Automation date in the same way as FK_GetGeneralLogData.
    ''' </summary>
    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_GetDeviceTime(ByVal anHandleIndex As Integer, <System.Runtime.InteropServices.Out()> ByRef apnDateTime As Date) As Integer
    End Function

    ''' <summary>
    ''' The Date is passed by value and converted to an OLE Automation date on the way in.
    ''' </summary>
    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_SetDeviceTime(ByVal anHandleIndex As Integer, ByVal anDateTime As Date) As Integer
    End Function

    <System.Runtime.InteropServices.DllImportAttribute("FKAttend.dll")> _
    Public Function FK_DeleteEnrollData(ByVal anHandleIndex As Integer, ByVal anEnrollNumber As Integer, ByVal anBackupNumber As Integer) As Integer
    End Function

    ''' <summary>
    ''' The text for a result code of the FK_ functions.
    ''' </summary>
    Public Function ReturnResultPrint(ByVal anResultCode As Integer) As String
        ' Each listed code maps to fixed English text, so ReturnResultPrint(-12) gives This ID is
        ' already enrolled; RUNERR_UNKNOWNERROR (-1) has no Case and falls through to Case Else.
        Select Case anResultCode
            Case FK_ENUMERRORCODE.RUN_SUCCESS : Return "Successfully!"
            Case FK_ENUMERRORCODE.RUNERR_NOSUPPORT : Return "No support"
            Case FK_ENUMERRORCODE.RUNERR_NO_OPEN_COMM : Return "No open comm"
            Case FK_ENUMERRORCODE.RUNERR_WRITE_FAIL : Return "Can't write"
            Case FK_ENUMERRORCODE.RUNERR_READ_FAIL : Return "Can't read"
            Case FK_ENUMERRORCODE.RUNERR_INVALID_PARAM : Return "Invalid parameter"
            Case FK_ENUMERRORCODE.RUNERR_NON_CARRYOUT : Return "Execution of command failed"
            Case FK_ENUMERRORCODE.RUNERR_DATAARRAY_END : Return "End of data"
            Case FK_ENUMERRORCODE.RUNERR_DATAARRAY_NONE : Return "Nonexistence data"
            Case FK_ENUMERRORCODE.RUNERR_MEMORY : Return "Memory allocating error"
            ' The text for RUNERR_MIS_PASSWORD speaks of a license, so a message reading License
            ' error comes from code -10.
            Case FK_ENUMERRORCODE.RUNERR_MIS_PASSWORD : Return "License error"
            Case FK_ENUMERRORCODE.RUNERR_MEMORYOVER : Return "Full enroll data, can't put enroll data"
            Case FK_ENUMERRORCODE.RUNERR_DATADOUBLE : Return "This ID is already enrolled"
            Case FK_ENUMERRORCODE.RUNERR_MANAGEROVER : Return "Full manager, can't put manager"
            Case FK_ENUMERRORCODE.RUNERR_FPDATAVERSION : Return "Mistake fingerprint data version"
            ' Any code outside the enum, and -1, ends here; the number itself is not in the
            ' returned text, so two different unknown codes look the same.
            Case Else : Return "Unknown error"
        End Select
    End Function
End Module

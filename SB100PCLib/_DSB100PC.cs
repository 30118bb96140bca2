/*
 * Declares the managed view of a COM control's dispatch interface, so code can read its three
 * properties and call its methods by DispId through IDispatch rather than through a vtable. Each
 * call packs its arguments into VARIANTs, and every ref parameter travels by reference, so the
 * control can write results back into the caller's variable. Most methods return a bool status,
 * and a few return an int value or nothing. Most device calls name a machine number in their first
 * argument, while the _EXT group from DispId 118 onward omits it after Open_EXT.
 */
namespace SB100PCLib
{
    /// <summary>
    /// This is a dispatch-only interface, so every call is late-bound through IDispatch::Invoke
    /// using the DispId on each member. Method order here does not matter, but each DispId must
    /// match the type library entry. The Guid must equal the interface IID the COM object reports,
    /// or the cast from the control object fails.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("746FB421-B7D9-4EB8-9737-EEC7FFB74136")]
    [global::System.Runtime.InteropServices.InterfaceTypeAttribute(global::System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DSB100PC
    {
        /// <summary>
        /// Properties of the control, read and written by AxSB100PC (its members of the same name carry
        /// the same DispIds).
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        int CommPort { get; set; }
        
        /// <summary>
        /// This is a bool property, so the dispatch layer carries it as a VARIANT_BOOL and managed
        /// true and false map to the COM boolean values rather than to plain ints. Reading and
        /// writing both go through DispId 2, as property get and property put, so one DispId serves
        /// both directions.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        bool ReadMark { get; set; }
        
        /// <summary>
        /// This int property is read and written through property get and put on DispId 3. Nothing
        /// in this interface checks its range, so whatever int the caller assigns is handed to the
        /// control unchanged. Any value the control rejects can only show up on its side of the
        /// call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        int Baudrate { get; set; }
        
        /// <summary>
        /// PreserveSig keeps the method's own return value as the result, so a false here does not
        /// raise an exception. The Struct marshaling sends the enroll data as a VARIANT by
        /// reference, so the callee may replace it with a value of a different type. Callers should
        /// check the returned object's runtime type before casting it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetEnrollData(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            int dwBackupNumber, 
            ref int dwMachinePrivilege, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object dwEnrollData, 
            ref int dwPassWord);
        
        /// <summary>
        /// The enroll data goes out as a by-reference VARIANT with the same shape GetEnrollData
        /// returns. Passing back an object obtained from GetEnrollData keeps both the type and the
        /// layout consistent.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetEnrollData(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            int dwBackupNumber, 
            int dwMachinePrivilege, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object dwEnrollData, 
            int dwPassWord);
        
        /// <summary>
        /// This takes the same four identifying numbers as GetEnrollData and SetEnrollData. The
        /// enroll number, the E machine number and the backup number together select one record.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool DeleteEnrollData(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            int dwBackupNumber);
        
        /// <summary>
        /// This call takes only the machine number and returns no records. The records come from
        /// the GetSuperLogData calls that follow it, which share this argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadSuperLogData(int dwMachineNumber);
        
        /// <summary>
        /// Every ref int is an output slot that the callee overwrites on each call. Reusing the
        /// same locals across a loop therefore overwrites the previous record.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetSuperLogData(
            int dwMachineNumber, 
            ref int dwTMachineNumber, 
            ref int dwSEnrollNumber, 
            ref int dwSMachineNumber, 
            ref int dwGEnrollNumber, 
            ref int dwGMachineNumber, 
            ref int dwManipulation, 
            ref int dwBackupNumber, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute);
        
        /// <summary>
        /// This is the general-log counterpart of ReadSuperLogData. It only prepares the data, and
        /// GetGeneralLogData returns the records one at a time.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadGeneralLogData(int dwMachineNumber);
        
        /// <summary>
        /// The date parts come back as separate ints, including seconds. The super-log variant
        /// stops at minutes.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(10)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetGeneralLogData(
            int dwMachineNumber, 
            ref int dwTMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwEMachineNumber, 
            ref int dwVerifyMode, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute, 
            ref int dwSecond);
        
        /// <summary>
        /// This has the same signature as ReadSuperLogData but sits at its own DispId. Swapping the
        /// two DispIds would silently call the other method.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(11)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadAllSLogData(int dwMachineNumber);
        
        /// <summary>
        /// The argument list is identical to GetSuperLogData. Only the DispId tells the two apart
        /// in the dispatch call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(12)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetAllSLogData(
            int dwMachineNumber, 
            ref int dwTMachineNumber, 
            ref int dwSEnrollNumber, 
            ref int dwSMachineNumber, 
            ref int dwGEnrollNumber, 
            ref int dwGMachineNumber, 
            ref int dwManipulation, 
            ref int dwBackupNumber, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute);
        
        /// <summary>
        /// This has the same shape as ReadGeneralLogData under a separate DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(13)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadAllGLogData(int dwMachineNumber);
        
        /// <summary>
        /// The argument list is identical to GetGeneralLogData, and the ten outputs arrive in this
        /// fixed positional order.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(14)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetAllGLogData(
            int dwMachineNumber, 
            ref int dwTMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwEMachineNumber, 
            ref int dwVerifyMode, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute, 
            ref int dwSecond);
        
        /// <summary>
        /// dwStatus selects which value is returned through dwValue, and a single int is returned
        /// per call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(15)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDeviceStatus(
            int dwMachineNumber, 
            int dwStatus, 
            ref int dwValue);
        
        /// <summary>
        /// dwInfo selects the item. Items wider than one int go through GetDeviceLongInfo, which
        /// sits at DispId 143.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(16)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDeviceInfo(
            int dwMachineNumber, 
            int dwInfo, 
            ref int dwValue);
        
        /// <summary>
        /// The value is passed by value here, while SetDeviceLongInfo takes it by reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(17)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDeviceInfo(
            int dwMachineNumber, 
            int dwInfo, 
            int dwValue);
        
        /// <summary>
        /// bFlag is an int, not a bool, so the caller passes the numeric flag the device expects.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(18)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnableDevice(
            int dwMachineNumber, 
            int bFlag);
        
        /// <summary>
        /// The user is selected by the same three numbers used in GetEnrollData, and bFlag is a
        /// numeric int as in EnableDevice.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(19)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnableUser(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            int dwBackupNumber, 
            int bFlag);
        
        /// <summary>
        /// This takes no time arguments, unlike SetDeviceTimeEx at DispId 106, which takes explicit
        /// date and time parts.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(20)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDeviceTime(int dwMachineNumber);
        
        /// <summary>
        /// This returns minute resolution plus a day-of-week value, with no seconds.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(21)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDeviceTime(
            int dwMachineNumber, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute, 
            ref int dwDayOfWeek);
        
        /// <summary>
        /// This is the only power call that takes no machine number.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(22)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PowerOnAllDevice();
        
        /// <summary>
        /// Unlike PowerOnAllDevice, this names a single machine by number. With PreserveSig the
        /// control's own boolean comes back as the result, so a failure shows up as false instead
        /// of an exception. GetLastError at DispId 29 and GetLastError_EXT at DispId 133 are the
        /// members here that report an error code.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(23)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PowerOffDevice(int dwMachineNumber);
        
        /// <summary>
        /// The new privilege is passed by value, and the record is identified as in
        /// DeleteEnrollData.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(24)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ModifyPrivilege(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            int dwBackupNumber, 
            int dwMachinePrivilege);
        
        /// <summary>
        /// This takes only the machine number. GetAllUserID, which follows it, reads back one user
        /// per call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(25)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadAllUserID(int dwMachineNumber);
        
        /// <summary>
        /// dwEnable comes back as an int in the same form EnableUser accepts.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(26)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetAllUserID(
            int dwMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwEMachineNumber, 
            ref int dwBackupNumber, 
            ref int dwMachinePrivilege, 
            ref int dwEnable);
        
        /// <summary>
        /// The serial number is a BSTR passed by reference, so the callee allocates the returned
        /// string. Any input value in the variable may be replaced.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(27)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetSerialNumber(
            int dwMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string lpszSerialNumber);
        
        /// <summary>
        /// This takes only the machine number and returns bool. Nothing comes back through the
        /// arguments, so the bool is the only sign of the outcome. A caller that wants a reason for
        /// a false result has to make a separate call to one of the two error-code members.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(28)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ClearKeeperData(int dwMachineNumber);
        
        /// <summary>
        /// The error code comes back through the ref parameter, and the bool is the call's own
        /// success flag. GetLastError_EXT at DispId 133 returns the code directly instead.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(29)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetLastError(ref int dwErrorCode);
        
        /// <summary>
        /// This returns an int instead of a bool, so its result is a value, not a success flag.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(30)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetBackupNumber(int dwMachineNumber);
        
        /// <summary>
        /// This uses the same by-reference BSTR pattern as GetSerialNumber.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(31)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetProductCode(
            int dwMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string lpszProductCode);
        
        /// <summary>
        /// This is the first of three Empty methods at DispIds 32 to 34 that share one shape: one
        /// machine number in and a bool out. Because the three signatures are identical, only the
        /// DispId selects which one runs. Each attribute value must stay matched to its type
        /// library entry, or a call lands on a sibling with no compile-time or runtime error.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(32)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EmptyEnrollData(int dwMachineNumber);
        
        /// <summary>
        /// This has the same single-argument shape as EmptyEnrollData and EmptySuperLogData. The
        /// bool result is the only feedback, since there is no count or output slot. A caller
        /// therefore cannot learn from this call alone how many entries it affected.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(33)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EmptyGeneralLogData(int dwMachineNumber);
        
        /// <summary>
        /// This is the last of the three machine-numbered Empty methods, at DispId 34.
        /// EmptyData_EXT at DispId 131 takes a data-kind number in place of a machine number, so
        /// the first argument means something different in the two forms. The two are not
        /// interchangeable at the call site.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(34)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EmptySuperLogData(int dwMachineNumber);
        
        /// <summary>
        /// The name is a by-reference VARIANT. DeviceKind comes first here, ahead of the machine
        /// number, unlike most methods in this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(35)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetUserName(
            int DeviceKind, 
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszUserName);
        
        /// <summary>
        /// DeviceKind leads here as it does in GetUserName. Passing the arguments in the usual
        /// machine-number-first order would shift every value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(36)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetUserName(
            int DeviceKind, 
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszUserName);
        
        /// <summary>
        /// The company name travels as a by-reference VARIANT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(37)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetCompanyName(
            int dwMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object dwCompanyName);
        
        /// <summary>
        /// The setter takes an extra vKind that the getter does not have.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(38)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetCompanyName(
            int dwMachineNumber, 
            int vKind, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object dwCompanyName);
        
        /// <summary>
        /// This returns one int through dwValue, and SetDoorStatus at DispId 40 takes the same kind
        /// of value by value. ReadDoorStatus at DispId 65 has the same two-argument shape under
        /// another name and DispId. The interface does not relate the two, so the caller must
        /// choose the DispId it means.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(39)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDoorStatus(
            int dwMachineNumber, 
            ref int dwValue);
        
        /// <summary>
        /// dwValue is passed by value, so the caller's variable is never changed, unlike the ref
        /// slot in GetDoorStatus. The int passes through unchanged, since no enum or range is
        /// declared for it here. Any int compiles and is dispatched.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(40)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDoorStatus(
            int dwMachineNumber, 
            int dwValue);
        
        /// <summary>
        /// dwBellInfo is passed by reference as a single Int32 for the bell data. dwValue also
        /// comes back by reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(41)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetBellTime(
            int dwMachineNumber, 
            ref int dwValue, 
            ref int dwBellInfo);
        
        /// <summary>
        /// dwValue is passed by value here but by reference in GetBellTime.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(42)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetBellTime(
            int dwMachineNumber, 
            int dwValue, 
            ref int dwBellInfo);
        
        /// <summary>
        /// The address is a by-reference BSTR even though this is an input. The port and the
        /// password are plain ints.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(43)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetIPAddress(
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string lpszIPAddress, 
            int dwPortNumber, 
            int dwPassWord);
        
        /// <summary>
        /// This opens the connection for the given machine number. CloseCommPort takes no arguments
        /// and returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(44)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OpenCommPort(int dwMachineNumber);
        
        /// <summary>
        /// This takes nothing and names no machine, so whatever it closes is state kept inside the
        /// control object between calls. Close_EXT at DispId 119 has the same empty, void
        /// signature. Only the DispId keeps the two apart.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(45)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CloseCommPort();
        
        /// <summary>
        /// This returns void, so there is no status to check.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(46)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ConvertPassword(
            int dwSrcPSW, 
            int dwDestPSW, 
            int dwLength);
        
        /// <summary>
        /// This makes no device or machine-number argument, and the check uses only the two ints
        /// passed in.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(47)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IsAllow(
            int dwPrivilege, 
            int dwWhich);
        
        /// <summary>
        /// The kind and the version come back through separate ref ints.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(48)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetModel(
            int dwMachineNumber, 
            ref int dwdeviceKind, 
            ref int dwDeviceVer);
        
        /// <summary>
        /// This has the same shape as GetSerialNumber: a machine number and a by-reference BSTR. C#
        /// requires a ref argument to be definitely assigned before the call, so the string
        /// variable needs an initial value even when it is meant only as output. After the call the
        /// variable holds whatever string the control left in the slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(49)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetBackUpSerialNumber(
            int dwMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string lpszSerialNumber);
        
        /// <summary>
        /// This takes the machine number and one int, dwGBK, by value, and returns bool. The
        /// interface gives dwGBK no named values, so the numbers the control accepts are not
        /// described by anything declared here. The int is forwarded exactly as given.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(50)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetGBK(
            int dwMachineNumber, 
            int dwGBK);
        
        /// <summary>
        /// The start and end dates are passed as separate year, month and day ints in that order.
        /// GetValidPeriod mirrors this order.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(51)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetValidPeriod(
            int dwMachineNumber, 
            int dwStYear, 
            int dwStMonth, 
            int dwStDate, 
            int dwEndYear, 
            int dwEndMonth, 
            int dwEndDate);
        
        /// <summary>
        /// The holiday data is a single by-reference Int32 slot, selected by dwHolidayNum.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(52)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetHoliday(
            int dwMachineNumber, 
            int dwHolidayNum, 
            ref int dwHolidayInfo);
        
        /// <summary>
        /// This mirrors SetHoliday: a machine number, an index in dwPeriodNum, and the data as a
        /// single by-reference Int32. Because the info is a ref int, the caller's variable is both
        /// sent to the control and open to being overwritten on return. GetPeriod at DispId 62
        /// reads the same kind of slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(53)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetPeriod(
            int dwMachineNumber, 
            int dwPeriodNum, 
            ref int dwPeriodInfo);
        
        /// <summary>
        /// This takes four period numbers per enroll number, in the same order GetUserPeriod
        /// returns them.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(54)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetUserPeriod(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwPeriod0, 
            int dwPeriod1, 
            int dwPeriod2, 
            int dwPeriod3);
        
        /// <summary>
        /// The outputs follow the same start-then-end order as SetValidPeriod.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(55)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetValidPeriod(
            int dwMachineNumber, 
            ref int dwStYear, 
            ref int dwStMonth, 
            ref int dwStDate, 
            ref int dwEndYear, 
            ref int dwEndMonth, 
            ref int dwEndDate);
        
        /// <summary>
        /// This returns four period numbers for one enroll number in dwPeriod0 to dwPeriod3, each a
        /// separate ref int. The slots are positional, so swapping two variables at the call site
        /// silently swaps the values. Unlike GetEnrollData, the user is keyed here by enroll number
        /// alone, with no E machine or backup number.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(56)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetUserPeriod(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            ref int dwPeriod0, 
            ref int dwPeriod1, 
            ref int dwPeriod2, 
            ref int dwPeriod3);
        
        /// <summary>
        /// This is keyed by machine number and enroll number alone, the same pair that
        /// GetUserPeriod and SetUserPeriod use. It takes no E machine or backup number, unlike
        /// DeleteEnrollData. It returns bool and writes nothing back to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(57)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool UserPeriodDelete(
            int dwMachineNumber, 
            int dwEnrollNumber);
        
        /// <summary>
        /// This is the first of four door setters at DispIds 58 to 61 that share one shape: a
        /// machine number plus a single int by value, returning bool. The unit of dwDelay is not
        /// fixed by this declaration. Since the four signatures match, a wrong DispId would send
        /// the value to a different setting without any error.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(58)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDoorDelay(
            int dwMachineNumber, 
            int dwDelay);
        
        /// <summary>
        /// dwLockType is a bare int with no enum behind it, so any integer compiles. Nothing on the
        /// managed side rejects an unexpected value before it reaches the control. The bool result
        /// is the only feedback the caller gets.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(59)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetLockType(
            int dwMachineNumber, 
            int dwLockType);
        
        /// <summary>
        /// This has the same machine-number-plus-int shape as SetDoorDelay. GetDoorKey and
        /// SetDoorKey at DispIds 88 and 89 also carry door timing values, but as part of a full set
        /// of eleven. This method sends one value on its own.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(60)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetOpenDoorOverTime(
            int dwMachineNumber, 
            int dwOverTime);
        
        /// <summary>
        /// This is the last of the single-int door setters at DispIds 58 to 61. None of the four
        /// has a matching getter in this interface. A value written through any of them cannot be
        /// read back through a dedicated call here.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(61)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetIllegalTime(
            int dwMachineNumber, 
            int dwIllegalTime);
        
        /// <summary>
        /// Unlike SetPeriod, this takes no period number.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(62)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetPeriod(
            int dwMachineNumber, 
            ref int dwPeriodInfo);
        
        /// <summary>
        /// Unlike SetHoliday, this takes no holiday number.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(63)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetHoliday(
            int dwMachineNumber, 
            ref int dwHolidayInfo);
        
        /// <summary>
        /// This writes a single count into dwCount, while the bool only says whether the call
        /// itself worked. A true result with a zero count and a false result are different cases.
        /// Telling them apart requires checking both the return value and the slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(64)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadGeneralLogCount(
            int dwMachineNumber, 
            ref int dwCount);
        
        /// <summary>
        /// This reports through dwStatus rather than dwValue, but its shape, a machine number plus
        /// one ref int, matches GetDoorStatus at DispId 39. Each is dispatched by its own DispId.
        /// They stay separate calls even though a caller handles their outputs the same way.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(65)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadDoorStatus(
            int dwMachineNumber, 
            ref int dwStatus);
        
        /// <summary>
        /// The file name is a by-reference VARIANT rather than a BSTR. RegBackup takes the same
        /// arguments.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(66)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool RegRestore(
            int dwMachineNumber, 
            int dwEMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszFileName);
        
        /// <summary>
        /// This mirrors RegRestore at DispId 66: a machine number, an E machine number and a file
        /// name in a by-reference VARIANT. A managed string stored in the object goes out as a
        /// string VARIANT. Because the slot is by reference, the variable may hold a different
        /// object after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(67)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool RegBackup(
            int dwMachineNumber, 
            int dwEMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszFileName);
        
        /// <summary>
        /// This is the same record shape as SetEnrollData, but the data goes as a by-reference
        /// Int32 rather than a VARIANT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(68)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetEnrollDataCS(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            int dwBackupNumber, 
            int dwMachinePrivilege, 
            ref int dwEnrollData, 
            int dwPassWord);
        
        /// <summary>
        /// This mirrors SetEnrollDataCS with the data as a by-reference Int32.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(69)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetEnrollDataCS(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            int dwBackupNumber, 
            ref int dwMachinePrivilege, 
            ref int dwEnrollData, 
            ref int dwPassWord);
        
        /// <summary>
        /// This takes the machine number only and returns bool, and the call writes nothing back to
        /// the caller. The per-user values come through GetUserDataEmbed at DispId 71, whose 24 ref
        /// slots carry the record.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(70)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadUserDataEmbed(int dwMachineNumber);
        
        /// <summary>
        /// The 24 outputs are positional, and their order must match the type library exactly.
        /// Reordering them here would mislabel every value after the change.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(71)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetUserDataEmbed(
            int dwMachineNumber, 
            ref int dwTMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwWorkDay, 
            ref int dwLateCount, 
            ref int dwLastCount, 
            ref int dwWorkCount, 
            ref int dwDoWorkCount, 
            ref int dwRestCount, 
            ref int dwHolidayCount, 
            ref int dwWorkNumFrS, 
            ref int dwWorkNumFrSFlag, 
            ref int dwWorkNumFrE, 
            ref int dwWorkNumFrEFlag, 
            ref int dwCountFr, 
            ref int dwWorkNumSeS, 
            ref int dwWorkNumSeSFlag, 
            ref int dwWorkNumSeE, 
            ref int dwWorkNumSeEFlag, 
            ref int dwCountSe, 
            ref int dwWorkNumThS, 
            ref int dwWorkNumThSFlag, 
            ref int dwWorkNumThE, 
            ref int dwWorkNumThEFlag, 
            ref int dwCountTh);
        
        /// <summary>
        /// This has the same one-argument shape as ReadUserDataEmbed and sits at DispId 72, just
        /// before GetAllUserDataEmbed. The names pair the Read and Get calls, but the interface
        /// enforces no order between them. Calling one without the other compiles and dispatches
        /// normally.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(72)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadAllUserDataEmbed(int dwMachineNumber);
        
        /// <summary>
        /// This has the same positional list as GetUserDataEmbed under DispId 73.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(73)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetAllUserDataEmbed(
            int dwMachineNumber, 
            ref int dwTMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwWorkDay, 
            ref int dwLateCount, 
            ref int dwLastCount, 
            ref int dwWorkCount, 
            ref int dwDoWorkCount, 
            ref int dwRestCount, 
            ref int dwHolidayCount, 
            ref int dwWorkNumFrS, 
            ref int dwWorkNumFrSFlag, 
            ref int dwWorkNumFrE, 
            ref int dwWorkNumFrEFlag, 
            ref int dwCountFr, 
            ref int dwWorkNumSeS, 
            ref int dwWorkNumSeSFlag, 
            ref int dwWorkNumSeE, 
            ref int dwWorkNumSeEFlag, 
            ref int dwCountSe, 
            ref int dwWorkNumThS, 
            ref int dwWorkNumThSFlag, 
            ref int dwWorkNumThE, 
            ref int dwWorkNumThEFlag, 
            ref int dwCountTh);
        
        /// <summary>
        /// The department name and the user name are both by-reference VARIANTs, while the
        /// privilege and the work number are ints.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(74)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetUserInfoEmbed(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszDeptName, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszUserName, 
            ref int dwPrivilege, 
            ref int dwWorkNum);
        
        /// <summary>
        /// This is the counterpart of GetUserInfoEmbed. The department and user names still travel
        /// as by-reference VARIANTs, but the privilege and the work number are passed by value. The
        /// caller's name objects are therefore exposed to change by the control, while the two ints
        /// are not.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(75)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetUserInfoEmbed(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszDeptName, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszUserName, 
            int dwPrivilege, 
            int dwWorkNum);
        
        /// <summary>
        /// This returns its data through one ref int named ShiftDeptData, which, unlike most
        /// parameters here, carries no dw prefix. SetShiftDeptEmbed at DispId 77 has an identical
        /// signature. Only the DispId decides whether a call with these arguments reads or writes.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(76)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetShiftDeptEmbed(
            int dwMachineNumber, 
            ref int ShiftDeptData);
        
        /// <summary>
        /// Although this writes, the data is passed by reference, like the other setters whose info
        /// is a single ref int, such as SetHoliday, SetPeriod and SetPassTime. The control can
        /// therefore change the caller's variable. A value that must be kept should be copied
        /// before the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(77)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetShiftDeptEmbed(
            int dwMachineNumber, 
            ref int ShiftDeptData);
        
        /// <summary>
        /// DeviceKind comes first, as in GetUserName.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(78)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetUserLongName(
            int DeviceKind, 
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszUserName);
        
        /// <summary>
        /// This takes the same five arguments as GetUserLongName, with DeviceKind first. The name
        /// is a by-reference VARIANT, so the object passed in may come back replaced. SetUserName
        /// at DispId 36 has an identical signature, and only the DispId separates the two.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(79)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetUserLongName(
            int DeviceKind, 
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwEMachineNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszUserName);
        
        /// <summary>
        /// This is the first of three get/set pairs at DispIds 80 to 85 whose data parameter is
        /// named dwPassInfo: pass time, group time and time zone. Each takes a machine number and
        /// one ref int. Because the six signatures match, the DispId is the only thing that selects
        /// which call runs.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(80)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetPassTime(
            int dwMachineNumber, 
            ref int dwPassInfo);
        
        /// <summary>
        /// This has the same signature as GetPassTime. The info slot is a ref int here too, even
        /// for a write, so the control receives a reference and may write back into the caller's
        /// variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(81)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetPassTime(
            int dwMachineNumber, 
            ref int dwPassInfo);
        
        /// <summary>
        /// The parameter is named dwPassInfo even though the method concerns group time. Arguments
        /// reach IDispatch by position, not by name, so the parameter name has no effect on the
        /// call. Only the argument order and the DispId matter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(82)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetGroupTime(
            int dwMachineNumber, 
            ref int dwPassInfo);
        
        /// <summary>
        /// This has the same machine-number-plus-ref-int shape as SetPassTime and SetTimeZone. A
        /// call meant for one of them that carried another's DispId would compile and run without
        /// error. Each DispId must therefore stay matched to its own type library entry.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(83)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetGroupTime(
            int dwMachineNumber, 
            ref int dwPassInfo);
        
        /// <summary>
        /// This also returns through a slot named dwPassInfo. Because it is a ref parameter, C#
        /// requires the caller to pass an assigned variable rather than a literal. The value in the
        /// variable after a successful call is whatever the control wrote.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(84)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetTimeZone(
            int dwMachineNumber, 
            ref int dwPassInfo);
        
        /// <summary>
        /// This closes the dwPassInfo group. Like its siblings it returns bool and takes the data
        /// by reference. Any change the control makes to the slot appears in the caller's variable
        /// after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(85)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetTimeZone(
            int dwMachineNumber, 
            ref int dwPassInfo);
        
        /// <summary>
        /// The start and end dates come back as separate ints after the zone, and dwCtrl comes
        /// last.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(86)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetUserCtrl(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            ref int dwZone, 
            ref int dwStYear, 
            ref int dwStMonth, 
            ref int dwStDay, 
            ref int dwEndYear, 
            ref int dwEndMonth, 
            ref int dwEndDay, 
            ref int dwCtrl);
        
        /// <summary>
        /// This takes the same ten values that GetUserCtrl returns, in the same order and all by
        /// value: zone, start year, month and day, end year, month and day, then dwCtrl. Values
        /// read from GetUserCtrl can be edited and passed straight back without reordering.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(87)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetUserCtrl(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwZone, 
            int dwStYear, 
            int dwStMonth, 
            int dwStDay, 
            int dwEndYear, 
            int dwEndMonth, 
            int dwEndDay, 
            int dwCtrl);
        
        /// <summary>
        /// The eleven door settings are positional, and SetDoorKey takes them in the same order.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(88)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDoorKey(
            int dwMachineNumber, 
            ref int dwOpenDoorTime, 
            ref int dwOpenAlarmTime, 
            ref int dwForceOpenTime, 
            ref int dwInputAlarm1, 
            ref int dwInputAlarm2, 
            ref int dwForceAlarmFlag, 
            ref int dwForceAlarmAct, 
            ref int dwVrefyMode, 
            ref int dwUserPeriod, 
            ref int dwWeigand, 
            ref int dwAntiPassback);
        
        /// <summary>
        /// All eleven door settings go by value, so a full set must be supplied even to change one
        /// field. Reading the current eleven with GetDoorKey first provides values for the fields
        /// that are not meant to change. The parameter names dwVrefyMode and dwWeigand are
        /// positional labels only.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(89)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDoorKey(
            int dwMachineNumber, 
            int dwOpenDoorTime, 
            int dwOpenAlarmTime, 
            int dwForceOpenTime, 
            int dwInputAlarm1, 
            int dwInputAlarm2, 
            int dwForceAlarmFlag, 
            int dwForceAlarmAct, 
            int dwVrefyMode, 
            int dwUserPeriod, 
            int dwWeigand, 
            int dwAntiPassback);
        
        /// <summary>
        /// This fetches a single event per call into ref slots.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(90)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool LogWatchGet(
            int dwMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute, 
            ref int dwSecond, 
            ref int dwVerifyMode, 
            ref int dwEvent, 
            ref int dwDoorStatus);
        
        /// <summary>
        /// This takes the machine number only, returns bool and has no outputs. The record call
        /// that pairs with it by name, GetDrGeneralLogData at DispId 92, fills ten ref slots ending
        /// in an event code.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(91)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadDrGeneralLogData(int dwMachineNumber);
        
        /// <summary>
        /// This matches GetGeneralLogData except that the last slot is an event code instead of
        /// seconds.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(92)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDrGeneralLogData(
            int dwMachineNumber, 
            ref int dwTMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwEMachineNumber, 
            ref int dwVerifyMode, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute, 
            ref int dwEvent);
        
        /// <summary>
        /// This has the same shape as ReadDrGeneralLogData under DispId 93. It is paired by name
        /// with GetDrAllGLogData at DispId 94. The interface leaves the order of those calls to the
        /// caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(93)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadDrAllGLogData(int dwMachineNumber);
        
        /// <summary>
        /// This has an argument list identical to GetDrGeneralLogData: ten ref slots at minute
        /// resolution, with dwEvent last where GetAllGLogData has dwSecond. Code adapted from one
        /// of the general-log readers must not assume that the last slot holds seconds.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(94)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDrAllGLogData(
            int dwMachineNumber, 
            ref int dwTMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwEMachineNumber, 
            ref int dwVerifyMode, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute, 
            ref int dwEvent);
        
        /// <summary>
        /// This takes no machine number and applies to the serial wait.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(95)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetComWait(int dwWait);
        
        /// <summary>
        /// This takes no machine number and applies to the TCP wait.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(96)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetTcpWait(int dwWait);
        
        /// <summary>
        /// The verb comes last in this name, unlike the Set-first names around it. It sends one
        /// format code by value. The codes are not enumerated in this interface, so any int is
        /// accepted on the managed side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(97)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ClockFormatSet(
            int dwMachineNumber, 
            int dwFormatCode);
        
        /// <summary>
        /// This addresses one message for one user: the enroll number and dwMsgNumber, then the
        /// text as a by-reference VARIANT. Unlike SetFuncMsg at DispId 99, it names a user and
        /// carries no width arguments. The message object may be replaced on return because it is
        /// passed by reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(98)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetUserFuncMsg(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwMsgNumber, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszMsg);
        
        /// <summary>
        /// The message is a by-reference VARIANT, and the numeric width arguments precede it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(99)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetFuncMsg(
            int dwMachineNumber, 
            int dwFuncKey, 
            int dwFuncKeyEmployee, 
            int dwDataWidth, 
            int dwDecimalWidth, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object lpszMsg);
        
        /// <summary>
        /// The argument order is month, day, year, which differs from the year-first order used
        /// elsewhere.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(100)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDaylightSavings(
            int dwMachineNumber, 
            int dwStartMonth, 
            int dwStartDay, 
            int dwStartYear, 
            int dwAmount, 
            int dwEndMonth, 
            int dwEndDay, 
            int dwEndYear);
        
        /// <summary>
        /// This is the Func form of ReadGeneralLogData, with the same single machine-number
        /// argument. Its record call, GetGeneralLogDataFunc, returns thirteen ref slots, where
        /// GetGeneralLogData returns ten.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(101)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadGeneralLogDataFunc(int dwMachineNumber);
        
        /// <summary>
        /// This extends the general log with four function-key fields after the minute.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(102)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetGeneralLogDataFunc(
            int dwMachineNumber, 
            ref int dwTMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwEMachineNumber, 
            ref int dwVerifyMode, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute, 
            ref int dwFuncKey, 
            ref int dwResult, 
            ref int dwInputData, 
            ref int dwDecimal);
        
        /// <summary>
        /// This is the Func counterpart of ReadAllGLogData at DispId 13: one machine number in and
        /// a bool out. Nothing comes back through the arguments.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(103)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadAllGLogDataFunc(int dwMachineNumber);
        
        /// <summary>
        /// This fills the same thirteen ref slots as GetGeneralLogDataFunc. The time stops at
        /// dwMinute, with no seconds, and dwFuncKey, dwResult, dwInputData and dwDecimal follow in
        /// that order. dwInputData and dwDecimal arrive as separate ints, and nothing here joins
        /// them.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(104)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetAllGLogDataFunc(
            int dwMachineNumber, 
            ref int dwTMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwEMachineNumber, 
            ref int dwVerifyMode, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute, 
            ref int dwFuncKey, 
            ref int dwResult, 
            ref int dwInputData, 
            ref int dwDecimal);
        
        /// <summary>
        /// This sends one int flag, dwFuncFlag, for a machine. As with the bFlag of EnableDevice,
        /// the flag is declared as an int, so a C# bool cannot be passed without an explicit
        /// numeric value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(105)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnableFuncKey(
            int dwMachineNumber, 
            int dwFuncFlag);
        
        /// <summary>
        /// The date and time parts are explicit down to seconds, unlike SetDeviceTime.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(106)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDeviceTimeEx(
            int dwMachineNumber, 
            int dwYear, 
            int dwMonth, 
            int dwDay, 
            int dwHour, 
            int dwMinute, 
            int dwSecond);
        
        /// <summary>
        /// This has the same signature as GetBellTime at its own DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(107)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetBellTime20(
            int dwMachineNumber, 
            ref int dwValue, 
            ref int dwBellInfo);
        
        /// <summary>
        /// This has the same shape as SetBellTime at DispId 42: dwValue by value and the bell info
        /// as a single ref Int32. Because the two signatures are identical, mixing up the plain and
        /// 20 forms compiles and runs. Only the DispId decides which one the control executes.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(108)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetBellTime20(
            int dwMachineNumber, 
            int dwValue, 
            ref int dwBellInfo);
        
        /// <summary>
        /// This splits one packed int into six parts and talks to no device.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(109)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool DWDatetimeDecode(
            int dwDatetime, 
            ref int dwYear, 
            ref int dwMonth, 
            ref int dwDay, 
            ref int dwHour, 
            ref int dwMinute, 
            ref int dwSecond);
        
        /// <summary>
        /// This is the inverse of DWDatetimeDecode, with the packed value returned through the last
        /// argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(110)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool DWDatetimeEncode(
            int dwYear, 
            int dwMonth, 
            int dwDay, 
            int dwHour, 
            int dwMinute, 
            int dwSecond, 
            ref int dwDatetime);
        
        /// <summary>
        /// This takes the machine number only and returns bool. It is paired by name with
        /// GetAllUserRestDataEmbed at DispId 112, which carries the rest-data fields.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(111)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadAllUserRestDataEmbed(int dwMachineNumber);
        
        /// <summary>
        /// This fills four ref slots per call: enroll number, work day, holiday days and type. It
        /// lacks the dwTMachineNumber slot that GetAllUserDataEmbed opens with, so the enroll
        /// number is the first output here. Code adapted from that method must shift its arguments
        /// by one.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(112)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetAllUserRestDataEmbed(
            int dwMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwWorkDay, 
            ref int dwHolidayDays, 
            ref int dwType);
        
        /// <summary>
        /// This has the same shape as ReadAllUserRestDataEmbed. It is paired by name with
        /// GetAllUserMonthDataEmbed, whose eighteen ref outputs are ten counters followed by
        /// dwHolidayDays0 to dwHolidayDays7.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(113)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ReadAllUserMonthDataEmbed(int dwMachineNumber);
        
        /// <summary>
        /// The eight holiday-day counters are positional, numbered 0 through 7.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(114)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetAllUserMonthDataEmbed(
            int dwMachineNumber, 
            ref int dwEnrollNumber, 
            ref int dwWorkDay, 
            ref int dwLateCount, 
            ref int dwLastCount, 
            ref int dwWorkCount, 
            ref int dwDoWorkCount, 
            ref int dwRestCount, 
            ref int dwHolidayCount, 
            ref int dwWorkCountMust, 
            ref int dwWorkCountAbsence, 
            ref int dwHolidayDays0, 
            ref int dwHolidayDays1, 
            ref int dwHolidayDays2, 
            ref int dwHolidayDays3, 
            ref int dwHolidayDays4, 
            ref int dwHolidayDays5, 
            ref int dwHolidayDays6, 
            ref int dwHolidayDays7);
        
        /// <summary>
        /// This reads one verify mode for an enroll number into VerifyMode, which, like
        /// ShiftDeptData, carries no dw prefix. SetPersonVerify at DispId 116 writes the same value
        /// by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(115)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetPersonVerify(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            ref int VerifyMode);
        
        /// <summary>
        /// This takes VerifyMode by value. The per-person mode is keyed only by machine number and
        /// enroll number, without the E machine or backup numbers that the enroll-data calls use.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(116)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetPersonVerify(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int VerifyMode);
        
        /// <summary>
        /// This identifies the user by dwDIN rather than dwEnrollNumber. It passes the date as
        /// year, month and day ints in year-first order, followed by dwFlag. The interface has no
        /// matching getter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(117)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetUserBirthday(
            int dwMachineNumber, 
            int dwDIN, 
            int dwYear, 
            int dwMonth, 
            int dwDay, 
            int dwFlag);
        
        /// <summary>
        /// This is the entry point of the _EXT family. The _EXT calls that follow take no machine
        /// number, so they act on whatever Open_EXT opened.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(118)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Open_EXT(
            int dwMachineNumber, 
            int dwCommMode, 
            int dwPassWord, 
            int lParam1, 
            int lParam2);
        
        /// <summary>
        /// This method is void and takes no arguments, so its signature matches CloseCommPort
        /// exactly and it reports no outcome. The DispId alone ties it to the _EXT group.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(119)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Close_EXT();
        
        /// <summary>
        /// This returns an int rather than a bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(120)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ReadAllUserID_EXT();
        
        /// <summary>
        /// This addresses a user by dwUserID instead of enroll and machine numbers, chooses the
        /// item with dwInfo and returns it in pData. SetUserInfo_EXT at DispId 122 reuses the same
        /// argument list. A call with these arguments reads or writes depending only on the DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(121)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetUserInfo_EXT(
            int dwUserID, 
            int dwInfo, 
            ref int pData);
        
        /// <summary>
        /// This writes the item selected by dwInfo for dwUserID. The data still travels by
        /// reference in pData even though it is input, so the caller's variable is open to change
        /// by the control.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(122)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetUserInfo_EXT(
            int dwUserID, 
            int dwInfo, 
            ref int pData);
        
        /// <summary>
        /// This selects a log with dwLogType and returns two values, dwCount and dwReadPos. Their
        /// names line up with the dwCount and dwMarkReadPos inputs of GetSuperLog_EXT and
        /// GetGeneralLog_EXT. Both outputs are ref ints written by the control.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(123)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetLogCount_EXT(
            int dwLogType, 
            ref int dwCount, 
            ref int dwReadPos);
        
        /// <summary>
        /// This returns an int. The data is a single by-reference Int32 slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(124)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetSuperLog_EXT(
            int dwStartPos, 
            int dwCount, 
            int dwMarkReadPos, 
            ref int pData);
        
        /// <summary>
        /// This has the same four-argument shape as GetSuperLog_EXT: start position, count and
        /// dwMarkReadPos by value, then pData by reference. The return type is int rather than
        /// bool. Its result is a number to inspect rather than a success flag to test for true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(125)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetGeneralLog_EXT(
            int dwStartPos, 
            int dwCount, 
            int dwMarkReadPos, 
            ref int pData);
        
        /// <summary>
        /// This is the _EXT form of GetDeviceStatus without the machine number. dwStatus selects
        /// the value and pData receives it, so the device queried is the one the control already
        /// has open.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(126)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDeviceStatus_EXT(
            int dwStatus, 
            ref int pData);
        
        /// <summary>
        /// This drops the machine number from GetDeviceInfo and renames the output to pData. The
        /// selector dwInfo stays first, so the arguments shift left by one compared with the
        /// machine-numbered form.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(127)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDeviceInfo_EXT(
            int dwInfo, 
            ref int pData);
        
        /// <summary>
        /// Unlike SetDeviceInfo at DispId 17, which passes the value by value, this takes pData by
        /// reference. That matches the slot type of GetDeviceInfo_EXT, so the same variable can be
        /// read and written.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(128)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDeviceInfo_EXT(
            int dwInfo, 
            ref int pData);
        
        /// <summary>
        /// This takes only bEnable, an int, and no machine number. The machine-numbered
        /// EnableDevice at DispId 18 names the machine first and the flag second.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(129)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EnableDevice_EXT(int bEnable);
        
        /// <summary>
        /// This takes one int, dwPowerAction, and no machine number, whereas PowerOnAllDevice and
        /// PowerOffDevice are two separate calls. The action codes are not listed in this
        /// interface, so any int compiles.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(130)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PowerControl_EXT(int dwPowerAction);
        
        /// <summary>
        /// This chooses what to empty with dwDataKind, rather than having one method per kind as
        /// EmptyEnrollData, EmptyGeneralLogData and EmptySuperLogData do. The kinds are not
        /// enumerated here.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(131)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EmptyData_EXT(int dwDataKind);
        
        /// <summary>
        /// The firmware image is passed as a by-reference Int32 plus nSize.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(132)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool UpgradeFirmware_EXT(
            ref int pData, 
            int nSize);
        
        /// <summary>
        /// This returns the code directly, unlike GetLastError at DispId 29.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(133)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetLastError_EXT();
        
        /// <summary>
        /// This returns an int and fills pAllIDInfo, a single ref Int32. ReadAllUserID_EXT at
        /// DispId 120 also returns an int but takes no arguments.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(134)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetAllUserID_EXT(
            ref int pAllIDInfo);
        
        /// <summary>
        /// The file name is a BSTR passed by value, and the result is an int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(135)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetDataFile_EXT(
            int dwfiletype, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pfilename, 
            ref int pData, 
            int nSize);
        
        /// <summary>
        /// This takes the same four arguments as GetDataFile_EXT: the file type, a BSTR file name
        /// by value, a ref Int32 data slot and nSize. It returns bool where the getter returns an
        /// int. Because the name is passed by value, the caller's string is never replaced, unlike
        /// the by-reference BSTR of GetSerialNumber.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(136)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDataFile_EXT(
            int dwfiletype, 
            [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pfilename, 
            ref int pData, 
            int nSize);
        
        /// <summary>
        /// This takes a start position and a count by value, fills pData and returns an int. It
        /// follows the dwStartPos, dwCount order of GetSuperLog_EXT but has no dwMarkReadPos
        /// argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(137)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetPhotoList_EXT(
            int dwStartPos, 
            int dwCount, 
            ref int pData);
        
        /// <summary>
        /// srcIP is passed as an int, not a string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(138)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StartEventCapture_EXT(int srcIP);
        
        /// <summary>
        /// This method is void and takes no arguments, so it names no source and reports no
        /// outcome. It pairs by name with StartEventCapture_EXT at DispId 138, which takes srcIP as
        /// an int.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(139)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StopEventCapture_EXT();
        
        /// <summary>
        /// This returns an int and works on a port number rather than an opened connection.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(140)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SearchSerialBaudrate_EXT(
            int dwPortNumber, 
            int dwMachineNumber, 
            int dwPassWord);
        
        /// <summary>
        /// This takes a machine number plus one ref Int32, dwLockGroupInfo. SetLockGroup at DispId
        /// 142 has an identical signature, so the DispId alone tells a read from a write.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(141)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetLockGroup(
            int dwMachineNumber, 
            ref int dwLockGroupInfo);
        
        /// <summary>
        /// The group info goes by reference even on this write path, so the control can alter the
        /// caller's variable. A copy should be kept first if the original value is needed
        /// afterwards.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(142)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetLockGroup(
            int dwMachineNumber, 
            ref int dwLockGroupInfo);
        
        /// <summary>
        /// This is the by-reference counterpart of GetDeviceInfo.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(143)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetDeviceLongInfo(
            int dwMachineNumber, 
            int dwInfo, 
            ref int dwValue);
        
        /// <summary>
        /// This takes the same three arguments as GetDeviceLongInfo, with the value by reference.
        /// It differs from SetDeviceInfo at DispId 17 only in being ref. Both declare a 32-bit int,
        /// so the width of the value is the same.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(144)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetDeviceLongInfo(
            int dwMachineNumber, 
            int dwInfo, 
            ref int dwValue);
        
        /// <summary>
        /// This keys the record by machine, enroll and backup numbers but, unlike DeleteEnrollData
        /// and ModifyPrivilege, omits the E machine number. dwDuressSetting is sent by value and
        /// the result is a bool.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(145)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ModifyDuressFP(
            int dwMachineNumber, 
            int dwEnrollNumber, 
            int dwBackupNumber, 
            int dwDuressSetting);
        
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX that ActiveX controls reserve for their
        /// about dialog.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AboutBox();
    }
}

/*
 * Declares a runtime-callable wrapper for a COM component: creating an instance with new asks COM
 * to create the object registered under the class GUID. Each extern method has no managed body,
 * and the runtime forwards each call to that object by its dispatch id. The class has no fields.
 * Whatever state one call leaves for the next, such as loaded records read by a later
 * argument-less getter, lives inside the component. Because every member is PreserveSig, int
 * results are handed back raw, and checking them is up to the caller.
 */
namespace FKAttendLib {
    /// <summary>
    /// ComImport plus the GUID tie this type to the registered coclass. ClassInterfaceType.None
    /// means no class interface is generated, so callers reach members through this class or the
    /// listed interfaces. ComSourceInterfaces names the outgoing interface as a
    /// double-null-terminated list, which lets handlers attached through _DFKAttendEvents_Event be
    /// hooked to the component's events. The DispId on each member must match the component's type
    /// library, because renumbering one sends calls to a different member.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("6343808C-E476-40F0-ADCF-97E7863F25E9")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(34)))]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("FKAttendLib._DFKAttendEvents\0\0")]
    public class FKAttendClass : _DFKAttend, FKAttend, _DFKAttendEvents_Event {
        /// <summary>
        /// Passes serial-link settings (port, baud rate, a dial string and a dial wait) together
        /// with nMachineNumber and nLicense in a single call. The int comes back exactly as the
        /// component returns it, because PreserveSig stops the runtime from turning it into an
        /// exception. Callers must inspect it themselves, and the same holds for every
        /// int-returning member below.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        public virtual extern int ConnectComm(int nMachineNumber, int nComPort, int nBaudRate, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pstrTelNumber, int nWaitDialTime, int nLicense);
        
        /// <summary>
        /// Network counterpart of ConnectComm. strIpAddress crosses as a BSTR, while the port,
        /// timeout, protocol type and password travel as raw ints with no managed-side range check.
        /// An out-of-range port such as 70000 therefore reaches the component unchanged.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        public virtual extern int ConnectNet(int nMachineNumber, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string strIpAddress, int nPort, int nTimeOut, int nProtocolType, int nNetPassword, int nLicense);
        
        /// <summary>
        /// Returns void, so the caller gets no status from this call at all.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern void DisConnect();
        
        /// <summary>
        /// Delivers its code only through the ref parameter. ref marshals in both directions, so
        /// the value passed in is visible to the component too. Initialising it, for example to 0,
        /// keeps a leftover value from being mistaken for a fresh one.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        public virtual extern void GetLastError(ref int apnErrorCode);
        
        /// <summary>
        /// anEnabledFlag is an int rather than a bool, so any value, including negatives, is
        /// forwarded as given. What each value means is decided by the component.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern int EnableDevice(int anEnabledFlag);
        
        /// <summary>
        /// Takes no arguments and returns void, so the caller supplies no target and receives no
        /// status.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        public virtual extern void PowerOnAllDevice();
        
        /// <summary>
        /// Unlike PowerOnAllDevice, this returns an int status that callers should check.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        public virtual extern int PowerOffDevice();
        
        /// <summary>
        /// anStatusIndex selects which value the component writes into apnValue. Valid indexes are
        /// defined by the component, and an invalid one is passed through unchecked.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        public virtual extern int GetDeviceStatus(int anStatusIndex, ref int apnValue);
        
        /// <summary>
        /// System.DateTime is marshaled as an OLE Automation DATE, a double counting days with the
        /// time of day as the fraction, so 06:00 travels as .25. The component's value is converted
        /// back into apnDateTime on return. GetDeviceTime_1 gives the same reading as separate
        /// ints.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        public virtual extern int GetDeviceTime(ref System.DateTime apnDateTime);
        
        /// <summary>
        /// Uses the same DATE marshaling as GetDeviceTime, but in one direction only. anDateTime is
        /// by value, so the caller's variable never changes. A DATE carries no DateTime.Kind, so
        /// the clock reading is sent as given, with no time-zone conversion.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(10)]
        public virtual extern int SetDeviceTime(System.DateTime anDateTime);
        
        /// <summary>
        /// An index-selected read shaped like GetDeviceStatus. It pairs with SetDeviceInfo, which
        /// takes the same index with a value instead of a ref.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(11)]
        public virtual extern int GetDeviceInfo(int anInfoIndex, ref int apnValue);
        
        /// <summary>
        /// Writes one int under anInfoIndex and reads nothing back. Confirming the change needs a
        /// separate GetDeviceInfo call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(12)]
        public virtual extern int SetDeviceInfo(int anInfoIndex, int anValue);
        
        /// <summary>
        /// apstrProductData is a ref BSTR, so the current string is sent in. If the component
        /// replaces it, the new BSTR is converted into a fresh managed string on return.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(13)]
        public virtual extern int GetProductData(int anProductIndex, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string apstrProductData);
        
        /// <summary>
        /// A by-value BSTR is copied to unmanaged memory for the call and released afterwards, so
        /// the component cannot change the caller's string.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(14)]
        public virtual extern int SetProductData(int anProductIndex, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrProductData);
        
        /// <summary>
        /// Has no output parameter, so its returned int is the only result this call yields.
        /// anReadMark is forwarded as a plain int.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(15)]
        public virtual extern int LoadSuperLogData(int anReadMark);
        
        /// <summary>
        /// The path is sent as a BSTR with no existence or format check on the managed side. It is
        /// interpreted entirely by the component.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(16)]
        public virtual extern int USBLoadSuperLogDataFromFile([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrFilePath);
        
        /// <summary>
        /// All five parameters are ref, so each is both sent in and written back. There is no index
        /// or cursor argument, so which record appears is decided inside the component. The time
        /// arrives as a DATE converted to DateTime, as in GetDeviceTime.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(17)]
        public virtual extern int GetSuperLogData(ref int apnSEnrollNumber, ref int apnGEnrollNumber, ref int apnManipulation, ref int apnBackupNumber, ref System.DateTime apnDateTime);
        
        /// <summary>
        /// Takes no filter, so the caller cannot narrow what it empties. The int result is the only
        /// feedback.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(18)]
        public virtual extern int EmptySuperLogData();
        
        /// <summary>
        /// Has the same shape as LoadSuperLogData: an int mark in, a status out, and no data
        /// returned by this call itself.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(19)]
        public virtual extern int LoadGeneralLogData(int anReadMark);
        
        /// <summary>
        /// Path handling matches USBLoadSuperLogDataFromFile: a BSTR passed through without
        /// managed-side checks.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(20)]
        public virtual extern int USBLoadGeneralLogDataFromFile([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrFilePath);
        
        /// <summary>
        /// Four ref outputs with no index argument, the same shape as GetSuperLogData.
        /// GetGeneralLogData_1 returns this kind of record with the time split into six ints
        /// instead of a DATE.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(21)]
        public virtual extern int GetGeneralLogData(ref int apnEnrollNumber, ref int apnVerifyMode, ref int apnInOutMode, ref System.DateTime apnDateTime);
        
        /// <summary>
        /// Takes no arguments, so the returned int is the only sign of the outcome.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(22)]
        public virtual extern int EmptyGeneralLogData();
        
        /// <summary>
        /// aptBellInfo is a ref int, which the marshaler passes as a pointer to a single int. If
        /// the component treats that pointer as the start of a larger block, the caller has to
        /// provide the storage. apnBellCount is the only count in the signature.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(23)]
        public virtual extern int GetBellTime(ref int apnBellCount, ref int aptBellInfo);
        
        /// <summary>
        /// anBellCount goes in by value while aptBellInfo still goes by ref. The component
        /// therefore receives a pointer and a count that nothing on the managed side checks against
        /// each other.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(24)]
        public virtual extern int SetBellTime(int anBellCount, ref int aptBellInfo);
        
        /// <summary>
        /// Reads for one (anEnrollNumber, anBackupNumber) pair through three ref outputs.
        /// apnEnrollData is a pointer to an int, like aptBellInfo in GetBellTime.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(25)]
        public virtual extern int GetEnrollData(int anEnrollNumber, int anBackupNumber, ref int apnMachinePrivilege, ref int apnEnrollData, ref int apnPassWord);
        
        /// <summary>
        /// Write counterpart of GetEnrollData. Privilege and password go by value, but
        /// apnEnrollData is still passed by ref, so the component can also write into it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(26)]
        public virtual extern int PutEnrollData(int anEnrollNumber, int anBackupNumber, int anMachinePrivilege, ref int apnEnrollData, int anPassWord);
        
        /// <summary>
        /// Takes no arguments; the returned int is the only indication of whether it worked.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(27)]
        public virtual extern int SaveEnrollData();
        
        /// <summary>
        /// Keyed by the same enroll/backup pair that GetEnrollData and PutEnrollData use.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(28)]
        public virtual extern int DeleteEnrollData(int anEnrollNumber, int anBackupNumber);
        
        /// <summary>
        /// The path crosses as a BSTR with no managed-side check. USBReadAllEnrollDataCount and
        /// USBGetOneEnrollData take no path of their own.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(29)]
        public virtual extern int USBReadAllEnrollDataFromFile([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrFilePath);
        
        /// <summary>
        /// The count comes back through apnValue, separate from the int status, so a failed call
        /// can leave apnValue holding whatever was passed in.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(30)]
        public virtual extern int USBReadAllEnrollDataCount(ref int apnValue);
        
        /// <summary>
        /// Seven ref outputs and no index argument. dwEnrollName is a ref BSTR here, unlike the
        /// setter below.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(31)]
        public virtual extern int USBGetOneEnrollData(ref int apnEnrollNumber, ref int apnBackupNumber, ref int apnMachinePrivilege, ref int apnEnrollData, ref int apnPassWord, ref int apnEnableFlag, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string dwEnrollName);
        
        /// <summary>
        /// dwEnrollName is marshaled as LPWStr, a null-terminated UTF-16 pointer rather than a
        /// length-prefixed BSTR. A name containing '\0' is therefore cut short on the native side.
        /// The other ints go by value, except apnEnrollData, which is passed as a pointer.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(32)]
        public virtual extern int USBSetOneEnrollData(int anEnrollNumber, int anBackupNumber, int anMachinePrivilege, ref int apnEnrollData, int anPassWord, int anEnableFlag, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.LPWStr)] string dwEnrollName);
        
        /// <summary>
        /// Only a path is passed. The records written come from whatever the component holds, since
        /// none are supplied in this call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(33)]
        public virtual extern int USBWriteAllEnrollDataToFile([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrFilePath);
        
        /// <summary>
        /// anEnableFlag is an int forwarded without validation, keyed by the same enroll/backup
        /// pair as the enroll-data calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(34)]
        public virtual extern int EnableUser(int anEnrollNumber, int anBackupNumber, int anEnableFlag);
        
        /// <summary>
        /// anMachinePrivilege is passed through as given; its valid range is set by the component.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(35)]
        public virtual extern int ModifyPrivilege(int anEnrollNumber, int anBackupNumber, int anMachinePrivilege);
        
        /// <summary>
        /// Has no outputs; the returned int is all it gives back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(36)]
        public virtual extern int ReadAllUserID();
        
        /// <summary>
        /// Four ref outputs and no index argument. Any position between successive calls is
        /// therefore kept by the component, not by anything passed from here.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(37)]
        public virtual extern int GetAllUserID(ref int apnEnrollNumber, ref int apnBackupNumber, ref int apnMachinePrivilege, ref int apnEnableFlag);
        
        /// <summary>
        /// Takes no arguments; only the int status returns.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(38)]
        public virtual extern int EmptyEnrollData();
        
        /// <summary>
        /// Takes no arguments; only the int status returns.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(39)]
        public virtual extern int ClearKeeperData();
        
        /// <summary>
        /// apstrUserName is a ref BSTR. The string sent in is replaced by the component's value
        /// when it writes one back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(40)]
        public virtual extern int GetUserName(int anEnrollNumber, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string apstrUserName);
        
        /// <summary>
        /// The name is copied into a BSTR for the call, so the caller's string is unaffected.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(41)]
        public virtual extern int SetUserName(int anEnrollNumber, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrUserName);
        
        /// <summary>
        /// Same ref-BSTR pattern as GetUserName, keyed by anNewsId instead of an enroll number.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(42)]
        public virtual extern int GetNewsMessage(int anNewsId, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string apstrNews);
        
        /// <summary>
        /// By-value BSTR, keyed by anNewsId.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(43)]
        public virtual extern int SetNewsMessage(int anNewsId, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrNews);
        
        /// <summary>
        /// The id comes back through apnNewsId; the returned int is a separate status.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(44)]
        public virtual extern int GetUserNewsID(int anEnrollNumber, ref int apnNewsId);
        
        /// <summary>
        /// Both values go by value, so nothing is written back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(45)]
        public virtual extern int SetUserNewsID(int anEnrollNumber, int anNewsId);
        
        /// <summary>
        /// The version arrives through apnVersion, separate from the int status.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(46)]
        public virtual extern int GetDeviceVersion(ref int apnVersion);
        
        /// <summary>
        /// String form of GetEnrollData. The enroll data comes back as a ref BSTR instead of
        /// through an int pointer. A BSTR carries its own length, so no size argument is needed.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(47)]
        public virtual extern int GetEnrollDataWithString(int anEnrollNumber, int anBackupNumber, ref int apnMachinePrivilege, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string apstrEnrollData);
        
        /// <summary>
        /// String form of PutEnrollData. Because the data is a by-value BSTR, the component cannot
        /// write into it, unlike apnEnrollData in PutEnrollData.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(48)]
        public virtual extern int PutEnrollDataWithString(int anEnrollNumber, int anBackupNumber, int anMachinePrivilege, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrEnrollData);
        
        /// <summary>
        /// Two ref BSTRs, one for the data and one for the name, plus four ref ints. Every
        /// parameter is both sent and written back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(49)]
        public virtual extern int USBGetOneEnrollDataWithString(ref int apnEnrollNumber, ref int apnBackupNumber, ref int apnMachinePrivilege, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string apstrEnrollData, ref int apnEnableFlag, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string dwEnrollName);
        
        /// <summary>
        /// Data goes as a BSTR but dwEnrollName as LPWStr, the same split as USBSetOneEnrollData.
        /// The name is cut at the first '\0'.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(50)]
        public virtual extern int USBSetOneEnrollDataWithString(int anEnrollNumber, int anBackupNumber, int anMachinePrivilege, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrEnrollData, int anEnableFlag, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.LPWStr)] string dwEnrollName);
        
        /// <summary>
        /// apnBellCount is still a ref int, but the bell information travels as a BSTR whose own
        /// length replaces the int pointer used by GetBellTime.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(51)]
        public virtual extern int GetBellTimeWithString(ref int apnBellCount, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string apstrBellInfo);
        
        /// <summary>
        /// By-value count and BSTR. The component gets a string whose length is carried in the
        /// BSTR, and no separate check ties it to anBellCount.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(52)]
        public virtual extern int SetBellTimeWithString(int anBellCount, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrBellInfo);
        
        /// <summary>
        /// The status comes back through apnStatusVal, separate from the int result.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(53)]
        public virtual extern int GetDoorStatus(ref int apnStatusVal);
        
        /// <summary>
        /// anStatusVal is forwarded as an unchecked int.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(54)]
        public virtual extern int SetDoorStatus(int anStatusVal);
        
        /// <summary>
        /// anPassTimeSize travels beside the ref int pointer, and the marshaler does not relate the
        /// two. Passing a size larger than the storage behind apnPassTime is not caught here.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(55)]
        public virtual extern int GetPassTime(int anPassTimeID, ref int apnPassTime, int anPassTimeSize);
        
        /// <summary>
        /// Same pointer-plus-size shape as GetPassTime, with the buffer read by the component
        /// instead of filled.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(56)]
        public virtual extern int SetPassTime(int anPassTimeID, ref int apnPassTime, int anPassTimeSize);
        
        /// <summary>
        /// apnGroupID is a single ref int. apnPassTimeID is a pointer whose extent is described
        /// only by anPassTimeIDSize.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(57)]
        public virtual extern int GetUserPassTime(int anEnrollNumber, ref int apnGroupID, ref int apnPassTimeID, int anPassTimeIDSize);
        
        /// <summary>
        /// anGroupID goes by value, while apnPassTimeID is still passed by ref with
        /// anPassTimeIDSize as its only length.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(58)]
        public virtual extern int SetUserPassTime(int anEnrollNumber, int anGroupID, ref int apnPassTimeID, int anPassTimeIDSize);
        
        /// <summary>
        /// Keyed by anGroupID, with the same pointer-plus-size pattern.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(59)]
        public virtual extern int GetGroupPassTime(int anGroupID, ref int apnPassTimeID, int anPassTimeIDSize);
        
        /// <summary>
        /// Write counterpart of GetGroupPassTime, with the same unchecked pointer-plus-size pair.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(60)]
        public virtual extern int SetGroupPassTime(int anGroupID, ref int apnPassTimeID, int anPassTimeIDSize);
        
        /// <summary>
        /// anGroupMatchSize is the only length given for apnGroupMatch. Nothing here checks it
        /// against the caller's storage.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(61)]
        public virtual extern int GetGroupMatch(ref int apnGroupMatch, int anGroupMatchSize);
        
        /// <summary>
        /// Same shape as GetGroupMatch, with the pointed-to ints read by the component.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(62)]
        public virtual extern int SetGroupMatch(ref int apnGroupMatch, int anGroupMatchSize);
        
        /// <summary>
        /// String form of GetPassTime. The BSTR's own length replaces the separate size argument.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(63)]
        public virtual extern int GetPassTimeWithString(int anPassTimeID, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string apstrPassTime);
        
        /// <summary>
        /// By-value BSTR replaces the ref int plus size used by SetPassTime.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(64)]
        public virtual extern int SetPassTimeWithString(int anPassTimeID, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrPassTime);
        
        /// <summary>
        /// apnGroupID stays a ref int, while the pass-time ids come back in a ref BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(65)]
        public virtual extern int GetUserPassTimeWithString(int anEnrollNumber, ref int apnGroupID, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string apstrPassTimeID);
        
        /// <summary>
        /// By-value group id and BSTR; nothing is written back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(66)]
        public virtual extern int SetUserPassTimeWithString(int anEnrollNumber, int anGroupID, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrPassTimeID);
        
        /// <summary>
        /// String form of GetGroupPassTime; no size argument is needed because the BSTR carries its
        /// length.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(67)]
        public virtual extern int GetGroupPassTimeWithString(int anGroupID, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string apstrPassTimeID);
        
        /// <summary>
        /// String form of SetGroupPassTime.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(68)]
        public virtual extern int SetGroupPassTimeWithString(int anGroupID, [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrPassTimeID);
        
        /// <summary>
        /// String form of GetGroupMatch, returned through a ref BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(69)]
        public virtual extern int GetGroupMatchWithString([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string apstrGroupMatch);
        
        /// <summary>
        /// String form of SetGroupMatch.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(70)]
        public virtual extern int SetGroupMatchWithString([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string apstrGroupMatch);
        
        /// <summary>
        /// Takes only nMachineNumber and nLicense. Unlike ConnectComm and ConnectNet, it has no
        /// transport settings.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(71)]
        public virtual extern int ConnectUSB(int nMachineNumber, int nLicense);
        
        /// <summary>
        /// Takes no arguments; only the int result comes back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(72)]
        public virtual extern int BenumbAllManager();
        
        /// <summary>
        /// strComName is a ref BSTR, so the component can both read the string passed in and
        /// replace it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(73)]
        public virtual extern int ConnectGetIP([global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string strComName);
        
        /// <summary>
        /// Same record as GetGeneralLogData, with the time split into six ints instead of a DATE.
        /// For example, 14:30:05 arrives as apnHour 14, apnMinute 30 and apnSec 5, with no
        /// day-fraction conversion on the managed side.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(74)]
        public virtual extern int GetGeneralLogData_1(ref int apnEnrollNumber, ref int apnVerifyMode, ref int apnInOutMode, ref int apnYear, ref int apnMonth, ref int apnDay, ref int apnHour, ref int apnMinute, ref int apnSec);
        
        /// <summary>
        /// Same record as GetSuperLogData, with the time split into six ref ints in the same way as
        /// GetGeneralLogData_1.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(75)]
        public virtual extern int GetSuperLogData_1(ref int apnSEnrollNumber, ref int apnGEnrollNumber, ref int apnManipulation, ref int apnBackupNumber, ref int apnYear, ref int apnMonth, ref int apnDay, ref int apnHour, ref int apnMinute, ref int apnSec);
        
        /// <summary>
        /// Split-field form of GetDeviceTime. It adds apnDayOfWeek, which the DATE form does not
        /// report separately.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(76)]
        public virtual extern int GetDeviceTime_1(ref int apnYear, ref int apnMonth, ref int apnDay, ref int apnHour, ref int apnMinute, ref int apnSec, ref int apnDayOfWeek);
        
        /// <summary>
        /// These parameters are passed by value despite their prefixes, so nothing is written back.
        /// anDayOfWeek comes from the caller and is not derived from the date here, so a mismatched
        /// weekday is sent exactly as given.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(77)]
        public virtual extern int SetDeviceTime_1(int apnYear, int apnMonth, int apnDay, int apnHour, int apnMinute, int apnSec, int anDayOfWeek);
    }
}

#pragma warning disable 1591

namespace SB100BPCLib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Security;
    
    
    // _DSB100BPC stands twice: Interop.SB100BPCLib.cs holds the fuller copy (it adds AboutBox,
    // DispId -552), and that copy is the one built. This one stays out unless the symbol is defined.
#if SB100BPCLIB_PIA_DSB100BPC
    /// <summary>
    /// Keep members in this order and keep each DispId. The interface is declared IDispatch-only,
    /// so the runtime makes every call through IDispatch by DispId, and each DispId must match the
    /// control's type library.
    /// </summary>
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImportAttribute()]
    [GuidAttribute("0CA7E8DF-E056-4021-9459-AFB25668A13C")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDispatchable)]
    public interface _DSB100BPC
    {
        
        /// <summary>
        /// A user record is addressed by four values: machine number, enroll number, EMachine
        /// number and backup number. dwEnrollData travels as a VARIANT in both directions, so the
        /// caller passes an object slot and reads back whatever the control puts there.
        /// </summary>
        [DispIdAttribute(2)]
        bool GetEnrollData(
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    int dwBackupNumber, 
                    ref int dwMachinePrivilege, 
                    [MarshalAs(UnmanagedType.Struct)] ref object dwEnrollData, 
                    ref int dwPassWord);
        
        /// <summary>
        /// Takes the same four-part key as GetEnrollData, but privilege and password are passed by
        /// value here. Only dwEnrollData is ref, because it is marshalled as a VARIANT.
        /// </summary>
        [DispIdAttribute(3)]
        bool SetEnrollData(
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    int dwBackupNumber, 
                    int dwMachinePrivilege, 
                    [MarshalAs(UnmanagedType.Struct)] ref object dwEnrollData, 
                    int dwPassWord);
        
        [DispIdAttribute(4)]
        bool DeleteEnrollData(
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    int dwBackupNumber);
        
        [DispIdAttribute(5)]
        bool ReadSuperLogData(
                    int dwMachineNumber);
        
        /// <summary>
        /// Every field of one record comes back through its own ref int. On a ref parameter, [In,
        /// Out] is the marshaller's default, which is why the class declares the same members
        /// without it.
        /// </summary>
        [DispIdAttribute(6)]
        bool GetSuperLogData(
                    int dwMachineNumber, 
                    [In, Out] ref int dwTMachineNumber, 
                    [In, Out] ref int dwSEnrollNumber, 
                    [In, Out] ref int dwSMachineNumber, 
                    [In, Out] ref int dwGEnrollNumber, 
                    [In, Out] ref int dwGMachineNumber, 
                    [In, Out] ref int dwManipulation, 
                    [In, Out] ref int dwBackupNumber, 
                    [In, Out] ref int dwYear, 
                    [In, Out] ref int dwMonth, 
                    [In, Out] ref int dwDay, 
                    [In, Out] ref int dwHour, 
                    [In, Out] ref int dwMinute);
        
        [DispIdAttribute(7)]
        bool ReadGeneralLogData(
                    int dwMachineNumber);
        
        /// <summary>
        /// Returns a year, month, day, hour and minute, but no seconds. Callers building a DateTime
        /// get second 0.
        /// </summary>
        [DispIdAttribute(8)]
        bool GetGeneralLogData(
                    int dwMachineNumber, 
                    [In, Out] ref int dwTMachineNumber, 
                    [In, Out] ref int dwEnrollNumber, 
                    [In, Out] ref int dwEMachineNumber, 
                    [In, Out] ref int dwVerifyMode, 
                    [In, Out] ref int dwYear, 
                    [In, Out] ref int dwMonth, 
                    [In, Out] ref int dwDay, 
                    [In, Out] ref int dwHour, 
                    [In, Out] ref int dwMinute);
        
        [DispIdAttribute(9)]
        bool ReadAllSLogData(
                    int dwMachineNumber);
        
        /// <summary>
        /// Takes the same thirteen out-fields, in the same order, as GetSuperLogData. Keep the two
        /// in step if either changes.
        /// </summary>
        [DispIdAttribute(10)]
        bool GetAllSLogData(
                    int dwMachineNumber, 
                    [In, Out] ref int dwTMachineNumber, 
                    [In, Out] ref int dwSEnrollNumber, 
                    [In, Out] ref int dwSMachineNumber, 
                    [In, Out] ref int dwGEnrollNumber, 
                    [In, Out] ref int dwGMachineNumber, 
                    [In, Out] ref int dwManipulation, 
                    [In, Out] ref int dwBackupNumber, 
                    [In, Out] ref int dwYear, 
                    [In, Out] ref int dwMonth, 
                    [In, Out] ref int dwDay, 
                    [In, Out] ref int dwHour, 
                    [In, Out] ref int dwMinute);
        
        [DispIdAttribute(11)]
        bool ReadAllGLogData(
                    int dwMachineNumber);
        
        /// <summary>
        /// Takes the same field order as GetGeneralLogData.
        /// </summary>
        [DispIdAttribute(12)]
        bool GetAllGLogData(
                    int dwMachineNumber, 
                    [In, Out] ref int dwTMachineNumber, 
                    [In, Out] ref int dwEnrollNumber, 
                    [In, Out] ref int dwEMachineNumber, 
                    [In, Out] ref int dwVerifyMode, 
                    [In, Out] ref int dwYear, 
                    [In, Out] ref int dwMonth, 
                    [In, Out] ref int dwDay, 
                    [In, Out] ref int dwHour, 
                    [In, Out] ref int dwMinute);
        
        /// <summary>
        /// dwStatus chooses which value is returned through dwValue. The bool result is the only
        /// status the call gives.
        /// </summary>
        [DispIdAttribute(13)]
        bool GetDeviceStatus(
                    int dwMachineNumber, 
                    int dwStatus, 
                    [In, Out] ref int dwValue);
        
        [DispIdAttribute(14)]
        bool GetDeviceInfo(
                    int dwMachineNumber, 
                    int dwInfo, 
                    [In, Out] ref int dwValue);
        
        /// <summary>
        /// dwInfo chooses the setting and dwValue is passed by value. GetDeviceInfo reads the same
        /// kind of setting back through a ref.
        /// </summary>
        [DispIdAttribute(15)]
        bool SetDeviceInfo(
                    int dwMachineNumber, 
                    int dwInfo, 
                    int dwValue);
        
        /// <summary>
        /// bFlag is declared int, not bool, so it is passed as a 32-bit integer.
        /// </summary>
        [DispIdAttribute(16)]
        bool EnableDevice(
                    int dwMachineNumber, 
                    int bFlag);
        
        [DispIdAttribute(17)]
        bool EnableUser(
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    int dwBackupNumber, 
                    int bFlag);
        
        /// <summary>
        /// Takes only the machine number; no time value is passed.
        /// </summary>
        [DispIdAttribute(18)]
        bool SetDeviceTime(
                    int dwMachineNumber);
        
        /// <summary>
        /// Like the log records, the time has no seconds. dwDayOfWeek is returned alongside the
        /// date rather than being worked out from it.
        /// </summary>
        [DispIdAttribute(19)]
        bool GetDeviceTime(
                    int dwMachineNumber, 
                    [In, Out] ref int dwYear, 
                    [In, Out] ref int dwMonth, 
                    [In, Out] ref int dwDay, 
                    [In, Out] ref int dwHour, 
                    [In, Out] ref int dwMinute, 
                    [In, Out] ref int dwDayOfWeek);
        
        /// <summary>
        /// The only device call here without a machine number.
        /// </summary>
        [DispIdAttribute(20)]
        bool PowerOnAllDevice();
        
        [DispIdAttribute(21)]
        bool PowerOffDevice(
                    int dwMachineNumber);
        
        [DispIdAttribute(22)]
        bool ModifyPrivilege(
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    int dwBackupNumber, 
                    int dwMachinePrivilege);
        
        [DispIdAttribute(23)]
        bool ReadAllUserID(
                    int dwMachineNumber);
        
        /// <summary>
        /// Returns one user per call through the ref fields, using the same four-part key as the
        /// enroll data calls, plus an enable value.
        /// </summary>
        [DispIdAttribute(24)]
        bool GetAllUserID(
                    int dwMachineNumber, 
                    [In, Out] ref int dwEnrollNumber, 
                    [In, Out] ref int dwEMachineNumber, 
                    [In, Out] ref int dwBackupNumber, 
                    [In, Out] ref int dwMachinePrivilege, 
                    [In, Out] ref int dwEnable);
        
        /// <summary>
        /// The string is a BSTR passed by ref, so the control can replace the whole string. The
        /// caller's variable then points to a new string; the old one is not edited in place.
        /// </summary>
        [DispIdAttribute(25)]
        bool GetSerialNumber(
                    int dwMachineNumber, 
                    [In, Out, MarshalAs(UnmanagedType.BStr)] ref string lpszSerialNumber);
        
        [DispIdAttribute(26)]
        bool ClearKeeperData(
                    int dwMachineNumber);
        
        /// <summary>
        /// A false result from the other calls carries no code of its own. This call returns a code
        /// through its ref argument.
        /// </summary>
        [DispIdAttribute(27)]
        bool GetLastError(
                    [In, Out] ref int dwErrorCode);
        
        /// <summary>
        /// Unlike its neighbours, this returns the value directly as an int, not a bool plus a ref.
        /// </summary>
        [DispIdAttribute(28)]
        int GetBackupNumber(
                    int dwMachineNumber);
        
        [DispIdAttribute(29)]
        bool GetProductCode(
                    int dwMachineNumber, 
                    [In, Out, MarshalAs(UnmanagedType.BStr)] ref string lpszProductCode);
        
        [DispIdAttribute(30)]
        bool EmptyEnrollData(
                    int dwMachineNumber);
        
        [DispIdAttribute(31)]
        bool EmptyGeneralLogData(
                    int dwMachineNumber);
        
        [DispIdAttribute(32)]
        bool EmptySuperLogData(
                    int dwMachineNumber);
        
        /// <summary>
        /// DeviceKind comes before the machine number here, unlike every other call. Argument order
        /// must follow it exactly, because all the parameters are ints and a swap still compiles.
        /// </summary>
        [DispIdAttribute(33)]
        bool GetUserName(
                    int DeviceKind, 
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName);
        
        /// <summary>
        /// The name is passed as a VARIANT by ref, in the same parameter order as GetUserName.
        /// </summary>
        [DispIdAttribute(34)]
        bool SetUserName(
                    int DeviceKind, 
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName);
        
        [DispIdAttribute(35)]
        bool GetCompanyName(
                    int dwMachineNumber, 
                    [MarshalAs(UnmanagedType.Struct)] ref object dwCompanyName);
        
        /// <summary>
        /// Takes an extra vKind argument that GetCompanyName does not have.
        /// </summary>
        [DispIdAttribute(36)]
        bool SetCompanyName(
                    int dwMachineNumber, 
                    int vKind, 
                    [MarshalAs(UnmanagedType.Struct)] ref object dwCompanyName);
        
        [DispIdAttribute(37)]
        bool GetDoorStatus(
                    int dwMachineNumber, 
                    [In, Out] ref int dwValue);
        
        [DispIdAttribute(38)]
        bool SetDoorStatus(
                    int dwMachineNumber, 
                    int dwValue);
        
        /// <summary>
        /// Both values are ref, so the caller must pass initialised variables.
        /// </summary>
        [DispIdAttribute(39)]
        bool GetBellTime(
                    int dwMachineNumber, 
                    [In, Out] ref int dwValue, 
                    [In, Out] ref int dwBellInfo);
        
        /// <summary>
        /// dwValue goes in by value, while dwBellInfo stays ref even when setting, so the caller
        /// must pass a variable.
        /// </summary>
        [DispIdAttribute(40)]
        bool SetBellTime(
                    int dwMachineNumber, 
                    int dwValue, 
                    [In, Out] ref int dwBellInfo);
        
        /// <summary>
        /// Port and baud rate are plain ints, passed as given.
        /// </summary>
        [DispIdAttribute(41)]
        bool ConnectSerial(
                    int dwMachineNumber, 
                    int dwCommPort, 
                    int dwBaudRate);
        
        /// <summary>
        /// The address is a ref BSTR, so it has to be a string variable, not a literal. The
        /// password is passed as an int.
        /// </summary>
        [DispIdAttribute(42)]
        bool ConnectTcpip(
                    int dwMachineNumber, 
                    [In, Out, MarshalAs(UnmanagedType.BStr)] ref string lpszIPAddress, 
                    int dwPortNumber, 
                    int dwPassWord);
        
        /// <summary>
        /// Takes no machine number and returns nothing, so it gives no way to tell whether it
        /// succeeded.
        /// </summary>
        [DispIdAttribute(43)]
        void Disconnect();
    }
#endif
    
    /// <summary>
    /// Implements the empty events interface, so it receives no calls of its own. The constructor
    /// is internal, so only this assembly creates sinks.
    /// </summary>
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    public sealed class _DSB100BPCEvents_SinkHelper : _DSB100BPCEvents
    {
        
        public int m_dwCookie;

        internal _DSB100BPCEvents_SinkHelper()
        {
            // The cookie starts at 0 until something stores a real value in this public field.
            this.m_dwCookie = 0;
        }
    }
    
    /// <summary>
    /// Wraps the control's connection point container. It is internal, so only code in this
    /// assembly can create one.
    /// </summary>
    internal sealed class _DSB100BPCEvents_EventProvider : _DSB100BPCEvents_Event, IDisposable
    {

        private IConnectionPointContainer m_ConnectionPointContainer;

        private ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// The GUID must stay equal to the one on _DSB100BPCEvents. FindConnectionPoint in ComTypes
        /// returns void, so a container that has no such point throws a COMException here instead
        /// of handing back null.
        /// </summary>
        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            Guid id = new Guid("{04182A9C-4E65-496F-A99E-02F109782AD8}");
            this.m_ConnectionPointContainer.FindConnectionPoint(ref id, out connectionPoint);
            this.m_ConnectionPoint = connectionPoint;
            // This list is created only after the lookup succeeds. If FindConnectionPoint throws,
            // the sink list stays null.
            this.m_aEventSinkHelpers = new ArrayList();
        }

        public _DSB100BPCEvents_EventProvider(object container)
        {
            // The cast queries the COM object for IConnectionPointContainer. An object without it
            // throws InvalidCastException here, in the constructor, not later on first use.
            this.m_ConnectionPointContainer = ((IConnectionPointContainer)(container));
        }
        
        public void Dispose()
        {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }

        /// <summary>
        /// Called by Dispose. Unadvises every sink still registered and releases the connection
        /// point. C# cannot call object.Finalize, so this method of the same name is what Dispose
        /// reaches; it is no destructor, and the garbage collector does not call it.
        /// </summary>
#pragma warning disable 465
        public void Finalize()
#pragma warning restore 465
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint != null)
                {
                    foreach (_DSB100BPCEvents_SinkHelper sink in this.m_aEventSinkHelpers)
                    {
                        this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
    
    /// <summary>
    /// Because of ComImport, the GUID here is the CLSID handed to COM activation. `new SB100BPC()`
    /// ends up creating this class through the CoClass attribute on the SB100BPC interface.
    /// </summary>
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [ComSourceInterfacesAttribute("SB100BPCLib._DSB100BPCEvents\0\0")]
    [GuidAttribute("C07E2399-C98D-4765-B330-ECFF265D98F8")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ComImportAttribute()]
    public class SB100BPCClass : _DSB100BPC, SB100BPC, _DSB100BPCEvents_Event
    {
        
        /// <summary>
        /// InternalCall means the runtime's COM interop supplies every body in this class. Each
        /// DispId and parameter list must mirror the matching member of _DSB100BPC, or calls
        /// through the class and through the interface will disagree.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(2)]
        public virtual extern bool GetEnrollData(
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    int dwBackupNumber, 
                    ref int dwMachinePrivilege, 
                    [MarshalAs(UnmanagedType.Struct)] ref object dwEnrollData, 
                    ref int dwPassWord);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(3)]
        public virtual extern bool SetEnrollData(
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    int dwBackupNumber, 
                    int dwMachinePrivilege, 
                    [MarshalAs(UnmanagedType.Struct)] ref object dwEnrollData, 
                    int dwPassWord);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(4)]
        public virtual extern bool DeleteEnrollData(
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    int dwBackupNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(5)]
        public virtual extern bool ReadSuperLogData(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(6)]
        public virtual extern bool GetSuperLogData(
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
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(7)]
        public virtual extern bool ReadGeneralLogData(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(8)]
        public virtual extern bool GetGeneralLogData(
                    int dwMachineNumber, 
                    ref int dwTMachineNumber, 
                    ref int dwEnrollNumber, 
                    ref int dwEMachineNumber, 
                    ref int dwVerifyMode, 
                    ref int dwYear, 
                    ref int dwMonth, 
                    ref int dwDay, 
                    ref int dwHour, 
                    ref int dwMinute);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(9)]
        public virtual extern bool ReadAllSLogData(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(10)]
        public virtual extern bool GetAllSLogData(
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
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(11)]
        public virtual extern bool ReadAllGLogData(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(12)]
        public virtual extern bool GetAllGLogData(
                    int dwMachineNumber, 
                    ref int dwTMachineNumber, 
                    ref int dwEnrollNumber, 
                    ref int dwEMachineNumber, 
                    ref int dwVerifyMode, 
                    ref int dwYear, 
                    ref int dwMonth, 
                    ref int dwDay, 
                    ref int dwHour, 
                    ref int dwMinute);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(13)]
        public virtual extern bool GetDeviceStatus(
                    int dwMachineNumber, 
                    int dwStatus, 
                    ref int dwValue);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(14)]
        public virtual extern bool GetDeviceInfo(
                    int dwMachineNumber, 
                    int dwInfo, 
                    ref int dwValue);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(15)]
        public virtual extern bool SetDeviceInfo(
                    int dwMachineNumber, 
                    int dwInfo, 
                    int dwValue);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(16)]
        public virtual extern bool EnableDevice(
                    int dwMachineNumber, 
                    int bFlag);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(17)]
        public virtual extern bool EnableUser(
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    int dwBackupNumber, 
                    int bFlag);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(18)]
        public virtual extern bool SetDeviceTime(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(19)]
        public virtual extern bool GetDeviceTime(
                    int dwMachineNumber, 
                    ref int dwYear, 
                    ref int dwMonth, 
                    ref int dwDay, 
                    ref int dwHour, 
                    ref int dwMinute, 
                    ref int dwDayOfWeek);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(20)]
        public virtual extern bool PowerOnAllDevice();
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(21)]
        public virtual extern bool PowerOffDevice(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(22)]
        public virtual extern bool ModifyPrivilege(
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    int dwBackupNumber, 
                    int dwMachinePrivilege);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(23)]
        public virtual extern bool ReadAllUserID(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(24)]
        public virtual extern bool GetAllUserID(
                    int dwMachineNumber, 
                    ref int dwEnrollNumber, 
                    ref int dwEMachineNumber, 
                    ref int dwBackupNumber, 
                    ref int dwMachinePrivilege, 
                    ref int dwEnable);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(25)]
        public virtual extern bool GetSerialNumber(
                    int dwMachineNumber, 
                    [MarshalAs(UnmanagedType.BStr)] ref string lpszSerialNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(26)]
        public virtual extern bool ClearKeeperData(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(27)]
        public virtual extern bool GetLastError(
                    ref int dwErrorCode);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(28)]
        public virtual extern int GetBackupNumber(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(29)]
        public virtual extern bool GetProductCode(
                    int dwMachineNumber, 
                    [MarshalAs(UnmanagedType.BStr)] ref string lpszProductCode);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(30)]
        public virtual extern bool EmptyEnrollData(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(31)]
        public virtual extern bool EmptyGeneralLogData(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(32)]
        public virtual extern bool EmptySuperLogData(
                    int dwMachineNumber);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(33)]
        public virtual extern bool GetUserName(
                    int DeviceKind, 
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(34)]
        public virtual extern bool SetUserName(
                    int DeviceKind, 
                    int dwMachineNumber, 
                    int dwEnrollNumber, 
                    int dwEMachineNumber, 
                    [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(35)]
        public virtual extern bool GetCompanyName(
                    int dwMachineNumber, 
                    [MarshalAs(UnmanagedType.Struct)] ref object dwCompanyName);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(36)]
        public virtual extern bool SetCompanyName(
                    int dwMachineNumber, 
                    int vKind, 
                    [MarshalAs(UnmanagedType.Struct)] ref object dwCompanyName);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(37)]
        public virtual extern bool GetDoorStatus(
                    int dwMachineNumber, 
                    ref int dwValue);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(38)]
        public virtual extern bool SetDoorStatus(
                    int dwMachineNumber, 
                    int dwValue);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(39)]
        public virtual extern bool GetBellTime(
                    int dwMachineNumber, 
                    ref int dwValue, 
                    ref int dwBellInfo);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(40)]
        public virtual extern bool SetBellTime(
                    int dwMachineNumber, 
                    int dwValue, 
                    ref int dwBellInfo);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(41)]
        public virtual extern bool ConnectSerial(
                    int dwMachineNumber, 
                    int dwCommPort, 
                    int dwBaudRate);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(42)]
        public virtual extern bool ConnectTcpip(
                    int dwMachineNumber, 
                    [MarshalAs(UnmanagedType.BStr)] ref string lpszIPAddress, 
                    int dwPortNumber, 
                    int dwPassWord);
        
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(43)]
        public virtual extern void Disconnect();
        
        /// <summary>
        /// -552 is the standard ActiveX DispId for the About box. This member is not on _DSB100BPC,
        /// so it can only be reached through the class type.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispIdAttribute(-552)]
        public virtual extern void AboutBox();
    }
    
    /// <summary>
    /// Shares its GUID with SB100BPCClass and adds no members of its own. It exists so that `new`
    /// can be written against an interface.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("C07E2399-C98D-4765-B330-ECFF265D98F8")]
    [CoClassAttribute(typeof(SB100BPCClass))]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate)]
    [SuppressUnmanagedCodeSecurityAttribute()]
    public interface SB100BPC : _DSB100BPC
    {
    }
    
    /// <summary>
    /// Declared IDispatch-only with no members, so events arrive as IDispatch calls and nothing
    /// here maps them to methods.
    /// </summary>
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImportAttribute()]
    [SuppressUnmanagedCodeSecurityAttribute()]
    [GuidAttribute("04182A9C-4E65-496F-A99E-02F109782AD8")]
    public interface _DSB100BPCEvents
    {
    }
    
    /// <summary>
    /// No events are declared, so this interface gives callers nothing to subscribe to.
    /// </summary>
    public interface _DSB100BPCEvents_Event
    {
    }
}
#pragma warning restore 1591

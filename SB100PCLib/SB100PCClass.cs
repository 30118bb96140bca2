/*
 * SB100PCClass lets managed code drive a registered COM control. All its properties, methods and
 * events are extern, so each call is handed to the control by DispId and no logic runs in managed
 * code. Inputs travel as by-value ints. Results come back through ref parameters: ref int fields,
 * ref object VARIANTs and ref string BSTRs, all of which the control may overwrite in the caller's
 * variables. Many members come in Get and Set pairs whose parameter lists mirror each other, with
 * the getter taking ref parameters and the setter taking the same fields by value. For events,
 * _DSB100PCEvents_EventProvider implements _DSB100PCEvents_Event. It looks up the control's
 * connection point only when the first handler is added, and gives each handler its own sink and
 * cookie.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SB100PCLib
{ 
	/// <summary>
	/// The GUID is the CLSID of the COM class. It must match the registered control exactly, or
	/// creating an instance fails at run time. The runtime forwards calls on this type to that COM
	/// object, so no method here has a managed body.
	/// </summary>
	[Guid("87733EE1-D095-442B-A200-6DE90C5C8318")]
	[ComImport()]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
	[ComSourceInterfaces("SB100PCLib._DSB100PCEvents\0\0")]
	public class SB100PCClass : SB100PC, _DSB100PC, _DSB100PCEvents_Event
	{
		/// <summary>
		/// Properties of _DSB100PC, DispIds 1 to 3.
		/// </summary>
		[DispId(1)]
		public extern virtual int CommPort { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
		/// <summary>
		/// Both accessors of ReadMark share DispId 2, so reading and writing reach the same
		/// property of the control.
		/// </summary>
		[DispId(2)]
		public extern virtual bool ReadMark { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
		/// <summary>
		/// Baudrate is a plain int with no range set here, so whatever value is assigned is passed
		/// to the control unchanged.
		/// </summary>
		[DispId(3)]
		public extern virtual int Baudrate { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }


		/// <summary>
		/// Each member pairs InternalCall with a DispId. The DispId must equal the dispatch ID in
		/// the control's type library. Renumbering or reusing an ID sends the call to a different
		/// native method, and that cannot be caught at compile time. PreserveSig keeps the declared
		/// signature as is, so most calls report failure as a false return rather than an
		/// exception. After a false return, read GetLastError or GetLastError_EXT for the cause.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(4)]
		public extern virtual bool GetEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, ref int dwMachinePrivilege, [MarshalAs(UnmanagedType.Struct)] ref object dwEnrollData, ref int dwPassWord);
		/// <summary>
		/// Mirrors GetEnrollData, except that privilege and password go in by value. dwEnrollData
		/// stays a ref VARIANT even on this setter, so the object variable passed in is also one
		/// the control can write back to.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(5)]
		public extern virtual bool SetEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int dwMachinePrivilege, [MarshalAs(UnmanagedType.Struct)] ref object dwEnrollData, int dwPassWord);
		/// <summary>
		/// Takes the same four identifying ints as GetEnrollData and SetEnrollData, in the same
		/// order, and nothing else.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(6)]
		public extern virtual bool DeleteEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber);
		/// <summary>
		/// Takes only the machine number and returns only a status. The record fields appear as ref
		/// parameters of GetSuperLogData below.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(7)]
		public extern virtual bool ReadSuperLogData(int dwMachineNumber);
		/// <summary>
		/// Twelve ref ints follow the machine number. The timestamp stops at dwMinute with no
		/// seconds field, unlike GetGeneralLogData.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(8)]
		public extern virtual bool GetSuperLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwSEnrollNumber, ref int dwSMachineNumber, ref int dwGEnrollNumber, ref int dwGMachineNumber, ref int dwManipulation, ref int dwBackupNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute);
		/// <summary>
		/// Same shape as ReadSuperLogData: one machine number in, a status out, and no record data.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(9)]
		public extern virtual bool ReadGeneralLogData(int dwMachineNumber);
		/// <summary>
		/// Ten ref ints follow the machine number, with the timestamp split from dwYear down to
		/// dwSecond. Each is the caller's own variable passed by reference, so one set of locals
		/// can be reused across repeated calls.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(10)]
		public extern virtual bool GetGeneralLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwSecond);
		/// <summary>
		/// Pairs by name with GetAllSLogData, as ReadSuperLogData does with GetSuperLogData, and
		/// likewise returns only a status.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(11)]
		public extern virtual bool ReadAllSLogData(int dwMachineNumber);
		/// <summary>
		/// Its parameter list is identical to GetSuperLogData's, name for name, so code written for
		/// one can call the other with the same locals.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(12)]
		public extern virtual bool GetAllSLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwSEnrollNumber, ref int dwSMachineNumber, ref int dwGEnrollNumber, ref int dwGMachineNumber, ref int dwManipulation, ref int dwBackupNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute);
		/// <summary>
		/// Takes only the machine number, like the other Read calls above.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(13)]
		public extern virtual bool ReadAllGLogData(int dwMachineNumber);
		/// <summary>
		/// Parameter list identical to GetGeneralLogData, including dwSecond.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(14)]
		public extern virtual bool GetAllGLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwSecond);
		/// <summary>
		/// dwStatus is an int passed by value, and the single result is written to dwValue.
		/// GetDeviceInfo has exactly this shape.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(15)]
		public extern virtual bool GetDeviceStatus(int dwMachineNumber, int dwStatus, ref int dwValue);
		/// <summary>
		/// Same three parameters as GetDeviceStatus. SetDeviceInfo below passes the value by value
		/// instead of by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(16)]
		public extern virtual bool GetDeviceInfo(int dwMachineNumber, int dwInfo, ref int dwValue);
		/// <summary>
		/// dwValue is by value here, while SetDeviceLongInfo and SetDeviceInfo_EXT pass their value
		/// by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(17)]
		public extern virtual bool SetDeviceInfo(int dwMachineNumber, int dwInfo, int dwValue);
		/// <summary>
		/// bFlag is typed int rather than bool, so any int value reaches the control unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(18)]
		public extern virtual bool EnableDevice(int dwMachineNumber, int bFlag);
		/// <summary>
		/// Identifies the user with the same four ints as DeleteEnrollData, then takes an int flag
		/// as EnableDevice does.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(19)]
		public extern virtual bool EnableUser(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int bFlag);
		/// <summary>
		/// Takes no date or time parameters at all. SetDeviceTimeEx is the member that accepts an
		/// explicit year through second.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(20)]
		public extern virtual bool SetDeviceTime(int dwMachineNumber);
		/// <summary>
		/// Six ref ints ending in dwDayOfWeek. There is no seconds field here, unlike
		/// SetDeviceTimeEx.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(21)]
		public extern virtual bool GetDeviceTime(int dwMachineNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwDayOfWeek);
		/// <summary>
		/// The only bool member in the class that takes no parameters, and unlike PowerOffDevice it
		/// takes no machine number.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(22)]
		public extern virtual bool PowerOnAllDevice();
		/// <summary>
		/// Takes one machine number, where PowerOnAllDevice takes none.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(23)]
		public extern virtual bool PowerOffDevice(int dwMachineNumber);
		/// <summary>
		/// The four identifying ints as in SetEnrollData come first, then the new privilege by
		/// value.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(24)]
		public extern virtual bool ModifyPrivilege(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int dwMachinePrivilege);
		/// <summary>
		/// Machine number in, status out. The user fields are ref parameters of GetAllUserID.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(25)]
		public extern virtual bool ReadAllUserID(int dwMachineNumber);
		/// <summary>
		/// Five ref ints follow the machine number. dwEnable is an int, not a bool, so test it as a
		/// number.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(26)]
		public extern virtual bool GetAllUserID(int dwMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwBackupNumber, ref int dwMachinePrivilege, ref int dwEnable);
		/// <summary>
		/// The serial number is a BSTR passed by reference, so the control can replace the caller's
		/// string. Read it from the variable after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(27)]
		public extern virtual bool GetSerialNumber(int dwMachineNumber, [MarshalAs(UnmanagedType.BStr)] ref string lpszSerialNumber);
		/// <summary>
		/// One machine number in, status out.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(28)]
		public extern virtual bool ClearKeeperData(int dwMachineNumber);
		/// <summary>
		/// Writes the code into dwErrorCode and returns bool, whereas GetLastError_EXT returns the
		/// code directly as an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(29)]
		public extern virtual bool GetLastError(ref int dwErrorCode);
		/// <summary>
		/// Returns int, not bool, so the false-on-failure pattern does not apply. This declaration
		/// gives no failure value for it.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(30)]
		public extern virtual int GetBackupNumber(int dwMachineNumber);
		/// <summary>
		/// Same pattern as GetSerialNumber: a BSTR by reference that the call may replace.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(31)]
		public extern virtual bool GetProductCode(int dwMachineNumber, [MarshalAs(UnmanagedType.BStr)] ref string lpszProductCode);
		/// <summary>
		/// EmptyEnrollData, EmptyGeneralLogData and EmptySuperLogData each take only a machine
		/// number and return a status.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(32)]
		public extern virtual bool EmptyEnrollData(int dwMachineNumber);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(33)]
		public extern virtual bool EmptyGeneralLogData(int dwMachineNumber);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(34)]
		public extern virtual bool EmptySuperLogData(int dwMachineNumber);
		/// <summary>
		/// DeviceKind comes first, before dwMachineNumber, unlike most members. The name travels as
		/// a VARIANT by reference, so the control can replace the object held in lpszUserName.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(35)]
		public extern virtual bool GetUserName(int DeviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName);
		/// <summary>
		/// Same parameter list as GetUserName, including the by-reference VARIANT, so even this
		/// setter passes a variable the call may change.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(36)]
		public extern virtual bool SetUserName(int DeviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName);
		/// <summary>
		/// Takes no kind argument, though SetCompanyName takes vKind.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(37)]
		public extern virtual bool GetCompanyName(int dwMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object dwCompanyName);
		/// <summary>
		/// vKind sits between the machine number and the name VARIANT. Keep that order, since all
		/// three are positional.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(38)]
		public extern virtual bool SetCompanyName(int dwMachineNumber, int vKind, [MarshalAs(UnmanagedType.Struct)] ref object dwCompanyName);
		/// <summary>
		/// One ref int result. ReadDoorStatus further down has the same shape under a different
		/// DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(39)]
		public extern virtual bool GetDoorStatus(int dwMachineNumber, ref int dwValue);
		/// <summary>
		/// Counterpart of GetDoorStatus with the value passed by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(40)]
		public extern virtual bool SetDoorStatus(int dwMachineNumber, int dwValue);
		/// <summary>
		/// dwValue and dwBellInfo are both ref ints here. GetBellTime20 has the identical list.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(41)]
		public extern virtual bool GetBellTime(int dwMachineNumber, ref int dwValue, ref int dwBellInfo);
		/// <summary>
		/// dwValue goes in by value but dwBellInfo stays by reference, exactly as in SetBellTime20.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(42)]
		public extern virtual bool SetBellTime(int dwMachineNumber, int dwValue, ref int dwBellInfo);
		/// <summary>
		/// Takes no machine number. The address is a BSTR by reference, while the port and password
		/// are plain ints.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(43)]
		public extern virtual bool SetIPAddress([MarshalAs(UnmanagedType.BStr)] ref string lpszIPAddress, int dwPortNumber, int dwPassWord);
		/// <summary>
		/// Takes a machine number and returns a status, whereas CloseCommPort takes nothing and
		/// returns nothing.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(44)]
		public extern virtual bool OpenCommPort(int dwMachineNumber);
		/// <summary>
		/// Returns void, so there is no status to check after this call.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(45)]
		public extern virtual void CloseCommPort();
		/// <summary>
		/// Void with three by-value ints, so no result reaches the caller through this declaration.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(46)]
		public extern virtual void ConvertPassword(int dwSrcPSW, int dwDestPSW, int dwLength);
		/// <summary>
		/// Takes no machine number. The bool return is its only output, so a false cannot be told
		/// apart from a failure by the return alone.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(47)]
		public extern virtual bool IsAllow(int dwPrivilege, int dwWhich);
		/// <summary>
		/// Two ref ints follow the machine number: dwdeviceKind, then dwDeviceVer.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(48)]
		public extern virtual bool GetModel(int dwMachineNumber, ref int dwdeviceKind, ref int dwDeviceVer);
		/// <summary>
		/// Same signature as GetSerialNumber under its own DispId. The two differ only in name and
		/// ID.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(49)]
		public extern virtual bool GetBackUpSerialNumber(int dwMachineNumber, [MarshalAs(UnmanagedType.BStr)] ref string lpszSerialNumber);
		/// <summary>
		/// dwGBK is a single int passed to the control unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(50)]
		public extern virtual bool SetGBK(int dwMachineNumber, int dwGBK);
		/// <summary>
		/// Start and end dates are three ints each in year, month, date order. There is no enroll
		/// number, unlike SetUserPeriod.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(51)]
		public extern virtual bool SetValidPeriod(int dwMachineNumber, int dwStYear, int dwStMonth, int dwStDate, int dwEndYear, int dwEndMonth, int dwEndDate);
		/// <summary>
		/// dwHolidayNum is by value but dwHolidayInfo is a ref int, even on a setter. GetHoliday
		/// takes only the ref int, with no number.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(52)]
		public extern virtual bool SetHoliday(int dwMachineNumber, int dwHolidayNum, ref int dwHolidayInfo);
		/// <summary>
		/// Same shape as SetHoliday: a number by value, then a ref int. GetPeriod takes no number.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(53)]
		public extern virtual bool SetPeriod(int dwMachineNumber, int dwPeriodNum, ref int dwPeriodInfo);
		/// <summary>
		/// Takes dwEnrollNumber but no dwEMachineNumber or backup number, unlike the enroll-data
		/// calls. Four period ints follow by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(54)]
		public extern virtual bool SetUserPeriod(int dwMachineNumber, int dwEnrollNumber, int dwPeriod0, int dwPeriod1, int dwPeriod2, int dwPeriod3);
		/// <summary>
		/// Mirror of SetValidPeriod: the same six fields in the same order, as ref ints.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(55)]
		public extern virtual bool GetValidPeriod(int dwMachineNumber, ref int dwStYear, ref int dwStMonth, ref int dwStDate, ref int dwEndYear, ref int dwEndMonth, ref int dwEndDate);
		/// <summary>
		/// Mirror of SetUserPeriod, with the four periods returned through ref ints.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(56)]
		public extern virtual bool GetUserPeriod(int dwMachineNumber, int dwEnrollNumber, ref int dwPeriod0, ref int dwPeriod1, ref int dwPeriod2, ref int dwPeriod3);
		/// <summary>
		/// Takes only the machine and enroll number, the same pair that GetUserPeriod and
		/// SetUserPeriod begin with.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(57)]
		public extern virtual bool UserPeriodDelete(int dwMachineNumber, int dwEnrollNumber);
		/// <summary>
		/// SetDoorDelay, SetLockType, SetOpenDoorOverTime and SetIllegalTime each take a machine
		/// number and one int by value. None of them has a matching getter in this class.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(58)]
		public extern virtual bool SetDoorDelay(int dwMachineNumber, int dwDelay);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(59)]
		public extern virtual bool SetLockType(int dwMachineNumber, int dwLockType);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(60)]
		public extern virtual bool SetOpenDoorOverTime(int dwMachineNumber, int dwOverTime);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(61)]
		public extern virtual bool SetIllegalTime(int dwMachineNumber, int dwIllegalTime);
		/// <summary>
		/// Unlike SetPeriod, this takes no period number, only the ref int.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(62)]
		public extern virtual bool GetPeriod(int dwMachineNumber, ref int dwPeriodInfo);
		/// <summary>
		/// Unlike SetHoliday, this takes no holiday number, only the ref int.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(63)]
		public extern virtual bool GetHoliday(int dwMachineNumber, ref int dwHolidayInfo);
		/// <summary>
		/// Despite the Read prefix, this returns a count through dwCount, whereas the other Read
		/// calls take only a machine number.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(64)]
		public extern virtual bool ReadGeneralLogCount(int dwMachineNumber, ref int dwCount);
		/// <summary>
		/// Same shape as GetDoorStatus: a machine number in and one ref int out.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(65)]
		public extern virtual bool ReadDoorStatus(int dwMachineNumber, ref int dwStatus);
		/// <summary>
		/// The file name is a VARIANT by reference, not a BSTR as in GetDataFile_EXT, so a string
		/// must be held in an object variable before the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(66)]
		public extern virtual bool RegRestore(int dwMachineNumber, int dwEMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszFileName);
		/// <summary>
		/// Parameter list identical to RegRestore's.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(67)]
		public extern virtual bool RegBackup(int dwMachineNumber, int dwEMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszFileName);
		/// <summary>
		/// Same parameters as SetEnrollData, except that dwEnrollData is a ref int rather than a
		/// ref VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(68)]
		public extern virtual bool SetEnrollDataCS(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int dwMachinePrivilege, ref int dwEnrollData, int dwPassWord);
		/// <summary>
		/// Same parameters as GetEnrollData, except that dwEnrollData is a ref int rather than a
		/// ref VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(69)]
		public extern virtual bool GetEnrollDataCS(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, ref int dwMachinePrivilege, ref int dwEnrollData, ref int dwPassWord);
		/// <summary>
		/// Machine number in, status out, with no record data.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(70)]
		public extern virtual bool ReadUserDataEmbed(int dwMachineNumber);
		/// <summary>
		/// dwTMachineNumber and dwEnrollNumber come first, then seven day and count fields. Three
		/// blocks of five follow (Fr, Se, Th), each holding a start, start flag, end, end flag and
		/// count: 24 ref ints in all.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(71)]
		public extern virtual bool GetUserDataEmbed(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwWorkDay, ref int dwLateCount, ref int dwLastCount, ref int dwWorkCount, ref int dwDoWorkCount, ref int dwRestCount, ref int dwHolidayCount, ref int dwWorkNumFrS, ref int dwWorkNumFrSFlag, ref int dwWorkNumFrE, ref int dwWorkNumFrEFlag, ref int dwCountFr, ref int dwWorkNumSeS, ref int dwWorkNumSeSFlag, ref int dwWorkNumSeE, ref int dwWorkNumSeEFlag, ref int dwCountSe, ref int dwWorkNumThS, ref int dwWorkNumThSFlag, ref int dwWorkNumThE, ref int dwWorkNumThEFlag, ref int dwCountTh);
		/// <summary>
		/// Takes only the machine number, like ReadUserDataEmbed.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(72)]
		public extern virtual bool ReadAllUserDataEmbed(int dwMachineNumber);
		/// <summary>
		/// Parameter list identical to GetUserDataEmbed, all 24 ref ints in the same order.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(73)]
		public extern virtual bool GetAllUserDataEmbed(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwWorkDay, ref int dwLateCount, ref int dwLastCount, ref int dwWorkCount, ref int dwDoWorkCount, ref int dwRestCount, ref int dwHolidayCount, ref int dwWorkNumFrS, ref int dwWorkNumFrSFlag, ref int dwWorkNumFrE, ref int dwWorkNumFrEFlag, ref int dwCountFr, ref int dwWorkNumSeS, ref int dwWorkNumSeSFlag, ref int dwWorkNumSeE, ref int dwWorkNumSeEFlag, ref int dwCountSe, ref int dwWorkNumThS, ref int dwWorkNumThSFlag, ref int dwWorkNumThE, ref int dwWorkNumThEFlag, ref int dwCountTh);
		/// <summary>
		/// Two VARIANTs by reference, department then user name, followed by privilege and
		/// dwWorkNum as ref ints.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(74)]
		public extern virtual bool GetUserInfoEmbed(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszDeptName, [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName, ref int dwPrivilege, ref int dwWorkNum);
		/// <summary>
		/// Mirrors GetUserInfoEmbed, but privilege and dwWorkNum go in by value while both VARIANTs
		/// stay by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(75)]
		public extern virtual bool SetUserInfoEmbed(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszDeptName, [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName, int dwPrivilege, int dwWorkNum);
		/// <summary>
		/// ShiftDeptData is a single ref int on both this getter and SetShiftDeptEmbed.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(76)]
		public extern virtual bool GetShiftDeptEmbed(int dwMachineNumber, ref int ShiftDeptData);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(77)]
		public extern virtual bool SetShiftDeptEmbed(int dwMachineNumber, ref int ShiftDeptData);
		/// <summary>
		/// Same parameter list as GetUserName, with DeviceKind first, under its own DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(78)]
		public extern virtual bool GetUserLongName(int DeviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName);
		/// <summary>
		/// Same parameter list as SetUserName, with the name VARIANT still passed by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(79)]
		public extern virtual bool SetUserLongName(int DeviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName);
		/// <summary>
		/// GetPassTime, SetPassTime and the group and time-zone calls below all share one shape: a
		/// machine number and a single ref int, for getter and setter alike.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(80)]
		public extern virtual bool GetPassTime(int dwMachineNumber, ref int dwPassInfo);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(81)]
		public extern virtual bool SetPassTime(int dwMachineNumber, ref int dwPassInfo);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(82)]
		public extern virtual bool GetGroupTime(int dwMachineNumber, ref int dwPassInfo);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(83)]
		public extern virtual bool SetGroupTime(int dwMachineNumber, ref int dwPassInfo);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(84)]
		public extern virtual bool GetTimeZone(int dwMachineNumber, ref int dwPassInfo);
		/// <summary>
		/// dwPassInfo is reused as a name by the pass, group and time-zone calls. Each call defines
		/// its own layout behind that address.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(85)]
		public extern virtual bool SetTimeZone(int dwMachineNumber, ref int dwPassInfo);
		/// <summary>
		/// After the enroll number come dwZone, a start date and an end date each as year, month,
		/// day, and then dwCtrl: eight ref ints.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(86)]
		public extern virtual bool GetUserCtrl(int dwMachineNumber, int dwEnrollNumber, ref int dwZone, ref int dwStYear, ref int dwStMonth, ref int dwStDay, ref int dwEndYear, ref int dwEndMonth, ref int dwEndDay, ref int dwCtrl);
		/// <summary>
		/// Mirror of GetUserCtrl with all eight fields by value, in the same order.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(87)]
		public extern virtual bool SetUserCtrl(int dwMachineNumber, int dwEnrollNumber, int dwZone, int dwStYear, int dwStMonth, int dwStDay, int dwEndYear, int dwEndMonth, int dwEndDay, int dwCtrl);
		/// <summary>
		/// Eleven ref ints. SetDoorKey takes the same eleven by value in the same order, and the
		/// name dwVrefyMode is spelled that way in both.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(88)]
		public extern virtual bool GetDoorKey(int dwMachineNumber, ref int dwOpenDoorTime, ref int dwOpenAlarmTime, ref int dwForceOpenTime, ref int dwInputAlarm1, ref int dwInputAlarm2, ref int dwForceAlarmFlag, ref int dwForceAlarmAct, ref int dwVrefyMode, ref int dwUserPeriod, ref int dwWeigand, ref int dwAntiPassback);
		/// <summary>
		/// All eleven arguments are ints, so a swapped pair still compiles and is sent to the
		/// control unnoticed. Keep the order in step with GetDoorKey.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(89)]
		public extern virtual bool SetDoorKey(int dwMachineNumber, int dwOpenDoorTime, int dwOpenAlarmTime, int dwForceOpenTime, int dwInputAlarm1, int dwInputAlarm2, int dwForceAlarmFlag, int dwForceAlarmAct, int dwVrefyMode, int dwUserPeriod, int dwWeigand, int dwAntiPassback);
		/// <summary>
		/// Unlike the log getters above, this has no dwTMachineNumber or dwEMachineNumber. dwEvent
		/// and dwDoorStatus follow dwVerifyMode.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(90)]
		public extern virtual bool LogWatchGet(int dwMachineNumber, ref int dwEnrollNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwSecond, ref int dwVerifyMode, ref int dwEvent, ref int dwDoorStatus);
		/// <summary>
		/// Machine number in, status out.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(91)]
		public extern virtual bool ReadDrGeneralLogData(int dwMachineNumber);
		/// <summary>
		/// Same as GetGeneralLogData, except that the last ref int is dwEvent and there is no
		/// dwSecond.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(92)]
		public extern virtual bool GetDrGeneralLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwEvent);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(93)]
		public extern virtual bool ReadDrAllGLogData(int dwMachineNumber);
		/// <summary>
		/// Parameter list identical to GetDrGeneralLogData.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(94)]
		public extern virtual bool GetDrAllGLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwEvent);
		/// <summary>
		/// Takes no machine number. The wait is a single int passed unchanged, and SetTcpWait has
		/// the same signature.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(95)]
		public extern virtual bool SetComWait(int dwWait);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(96)]
		public extern virtual bool SetTcpWait(int dwWait);
		/// <summary>
		/// dwFormatCode is a plain int, and the machine number comes first as usual.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(97)]
		public extern virtual bool ClockFormatSet(int dwMachineNumber, int dwFormatCode);
		/// <summary>
		/// The user is given by enroll number and a message number, then the text as a VARIANT by
		/// reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(98)]
		public extern virtual bool SetUserFuncMsg(int dwMachineNumber, int dwEnrollNumber, int dwMsgNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszMsg);
		/// <summary>
		/// Four ints by value, then the message as a VARIANT by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(99)]
		public extern virtual bool SetFuncMsg(int dwMachineNumber, int dwFuncKey, int dwFuncKeyEmployee, int dwDataWidth, int dwDecimalWidth, [MarshalAs(UnmanagedType.Struct)] ref object lpszMsg);
		/// <summary>
		/// Dates here run month, day, year, unlike SetValidPeriod's year, month, date. dwAmount
		/// sits between the start and end dates, so mixing up the positions still compiles.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(100)]
		public extern virtual bool SetDaylightSavings(int dwMachineNumber, int dwStartMonth, int dwStartDay, int dwStartYear, int dwAmount, int dwEndMonth, int dwEndDay, int dwEndYear);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(101)]
		public extern virtual bool ReadGeneralLogDataFunc(int dwMachineNumber);
		/// <summary>
		/// Matches GetGeneralLogData up to dwMinute, with no dwSecond. Four more ref ints follow:
		/// dwFuncKey, dwResult, dwInputData and dwDecimal.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(102)]
		public extern virtual bool GetGeneralLogDataFunc(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwFuncKey, ref int dwResult, ref int dwInputData, ref int dwDecimal);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(103)]
		public extern virtual bool ReadAllGLogDataFunc(int dwMachineNumber);
		/// <summary>
		/// Parameter list identical to GetGeneralLogDataFunc, all thirteen ref ints in the same
		/// order.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(104)]
		public extern virtual bool GetAllGLogDataFunc(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwFuncKey, ref int dwResult, ref int dwInputData, ref int dwDecimal);
		/// <summary>
		/// dwFuncFlag is an int, as bFlag is in EnableDevice.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(105)]
		public extern virtual bool EnableFuncKey(int dwMachineNumber, int dwFuncFlag);
		/// <summary>
		/// Year through second as six plain ints, in the same order DWDatetimeEncode takes them.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(106)]
		public extern virtual bool SetDeviceTimeEx(int dwMachineNumber, int dwYear, int dwMonth, int dwDay, int dwHour, int dwMinute, int dwSecond);
		/// <summary>
		/// Parameter list identical to GetBellTime.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(107)]
		public extern virtual bool GetBellTime20(int dwMachineNumber, ref int dwValue, ref int dwBellInfo);
		/// <summary>
		/// Parameter list identical to SetBellTime, with dwBellInfo still by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(108)]
		public extern virtual bool SetBellTime20(int dwMachineNumber, int dwValue, ref int dwBellInfo);
		/// <summary>
		/// Takes no machine number: dwDatetime goes in and six ref ints come out, from year to
		/// second.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(109)]
		public extern virtual bool DWDatetimeDecode(int dwDatetime, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwSecond);
		/// <summary>
		/// The reverse shape of DWDatetimeDecode: six ints go in and the combined int is written to
		/// dwDatetime.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(110)]
		public extern virtual bool DWDatetimeEncode(int dwYear, int dwMonth, int dwDay, int dwHour, int dwMinute, int dwSecond, ref int dwDatetime);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(111)]
		public extern virtual bool ReadAllUserRestDataEmbed(int dwMachineNumber);
		/// <summary>
		/// Four ref ints with no dwTMachineNumber: enroll number, work days, holiday days and type.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(112)]
		public extern virtual bool GetAllUserRestDataEmbed(int dwMachineNumber, ref int dwEnrollNumber, ref int dwWorkDay, ref int dwHolidayDays, ref int dwType);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(113)]
		public extern virtual bool ReadAllUserMonthDataEmbed(int dwMachineNumber);
		/// <summary>
		/// Eighteen ref ints: the enroll number, nine count fields, then dwHolidayDays0 through
		/// dwHolidayDays7.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(114)]
		public extern virtual bool GetAllUserMonthDataEmbed(int dwMachineNumber, ref int dwEnrollNumber, ref int dwWorkDay, ref int dwLateCount, ref int dwLastCount, ref int dwWorkCount, ref int dwDoWorkCount, ref int dwRestCount, ref int dwHolidayCount, ref int dwWorkCountMust, ref int dwWorkCountAbsence, ref int dwHolidayDays0, ref int dwHolidayDays1, ref int dwHolidayDays2, ref int dwHolidayDays3, ref int dwHolidayDays4, ref int dwHolidayDays5, ref int dwHolidayDays6, ref int dwHolidayDays7);
		/// <summary>
		/// VerifyMode lacks the dw prefix and is a single ref int. SetPersonVerify passes it by
		/// value.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(115)]
		public extern virtual bool GetPersonVerify(int dwMachineNumber, int dwEnrollNumber, ref int VerifyMode);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(116)]
		public extern virtual bool SetPersonVerify(int dwMachineNumber, int dwEnrollNumber, int VerifyMode);
		/// <summary>
		/// The user is given as dwDIN rather than dwEnrollNumber. Year, month and day follow, then
		/// dwFlag, all by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(117)]
		public extern virtual bool SetUserBirthday(int dwMachineNumber, int dwDIN, int dwYear, int dwMonth, int dwDay, int dwFlag);
		/// <summary>
		/// Takes the machine number, dwCommMode, dwPassWord and two more ints. Every later _EXT
		/// member except SearchSerialBaudrate_EXT takes no machine number.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(118)]
		public extern virtual bool Open_EXT(int dwMachineNumber, int dwCommMode, int dwPassWord, int lParam1, int lParam2);
		/// <summary>
		/// No parameters and no return, so nothing reports whether the close succeeded.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(119)]
		public extern virtual void Close_EXT();
		/// <summary>
		/// No parameters, and the result is the int return rather than a bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(120)]
		public extern virtual int ReadAllUserID_EXT();
		/// <summary>
		/// The user is identified by dwUserID alone. dwInfo is by value and pData is one ref int,
		/// and SetUserInfo_EXT has the same list.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(121)]
		public extern virtual bool GetUserInfo_EXT(int dwUserID, int dwInfo, ref int pData);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(122)]
		public extern virtual bool SetUserInfo_EXT(int dwUserID, int dwInfo, ref int pData);
		/// <summary>
		/// dwLogType goes in by value. dwCount and dwReadPos are both written back through ref
		/// ints.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(123)]
		public extern virtual bool GetLogCount_EXT(int dwLogType, ref int dwCount, ref int dwReadPos);
		/// <summary>
		/// Returns int, not bool. dwStartPos, dwCount and dwMarkReadPos go in by value and pData is
		/// the one ref int, and GetGeneralLog_EXT has the same list.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(124)]
		public extern virtual int GetSuperLog_EXT(int dwStartPos, int dwCount, int dwMarkReadPos, ref int pData);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(125)]
		public extern virtual int GetGeneralLog_EXT(int dwStartPos, int dwCount, int dwMarkReadPos, ref int pData);
		/// <summary>
		/// GetDeviceStatus without the machine number, with the result written to pData.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(126)]
		public extern virtual bool GetDeviceStatus_EXT(int dwStatus, ref int pData);
		/// <summary>
		/// GetDeviceInfo without the machine number, with the result written to pData.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(127)]
		public extern virtual bool GetDeviceInfo_EXT(int dwInfo, ref int pData);
		/// <summary>
		/// Passes the value by reference, whereas SetDeviceInfo passes it by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(128)]
		public extern virtual bool SetDeviceInfo_EXT(int dwInfo, ref int pData);
		/// <summary>
		/// bEnable is an int, not a bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(129)]
		public extern virtual bool EnableDevice_EXT(int bEnable);
		/// <summary>
		/// PowerControl_EXT and EmptyData_EXT each take a single int and return a status.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(130)]
		public extern virtual bool PowerControl_EXT(int dwPowerAction);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(131)]
		public extern virtual bool EmptyData_EXT(int dwDataKind);
		/// <summary>
		/// pData is a ref int and nSize a separate by-value int, in that order.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(132)]
		public extern virtual bool UpgradeFirmware_EXT(ref int pData, int nSize);
		/// <summary>
		/// Returns the code directly as an int and takes no parameters.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(133)]
		public extern virtual int GetLastError_EXT();
		/// <summary>
		/// Returns int and takes a single ref int, pAllIDInfo.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(134)]
		public extern virtual int GetAllUserID_EXT(ref int pAllIDInfo);
		/// <summary>
		/// pfilename is a BSTR passed by value, not by reference, so the control cannot replace the
		/// caller's string. The call returns int.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(135)]
		public extern virtual int GetDataFile_EXT(int dwfiletype, [MarshalAs(UnmanagedType.BStr)] string pfilename, ref int pData, int nSize);
		/// <summary>
		/// Same parameters as GetDataFile_EXT, but this returns bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(136)]
		public extern virtual bool SetDataFile_EXT(int dwfiletype, [MarshalAs(UnmanagedType.BStr)] string pfilename, ref int pData, int nSize);
		/// <summary>
		/// Returns int. The start position and count go in by value, then pData as a ref int.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(137)]
		public extern virtual int GetPhotoList_EXT(int dwStartPos, int dwCount, ref int pData);
		/// <summary>
		/// srcIP is an int here, not a string as in SetIPAddress.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(138)]
		public extern virtual bool StartEventCapture_EXT(int srcIP);
		/// <summary>
		/// No parameters and no return, like Close_EXT.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(139)]
		public extern virtual void StopEventCapture_EXT();
		/// <summary>
		/// The only _EXT member after Open_EXT that takes dwMachineNumber. It also takes a port
		/// number and password and returns int.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(140)]
		public extern virtual int SearchSerialBaudrate_EXT(int dwPortNumber, int dwMachineNumber, int dwPassWord);
		/// <summary>
		/// Machine number and one ref int, and SetLockGroup has the same signature.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(141)]
		public extern virtual bool GetLockGroup(int dwMachineNumber, ref int dwLockGroupInfo);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(142)]
		public extern virtual bool SetLockGroup(int dwMachineNumber, ref int dwLockGroupInfo);
		/// <summary>
		/// Same shape as GetDeviceInfo. SetDeviceLongInfo, unlike SetDeviceInfo, keeps the value by
		/// reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(143)]
		public extern virtual bool GetDeviceLongInfo(int dwMachineNumber, int dwInfo, ref int dwValue);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(144)]
		public extern virtual bool SetDeviceLongInfo(int dwMachineNumber, int dwInfo, ref int dwValue);
		/// <summary>
		/// Takes the enroll and backup numbers but no dwEMachineNumber, unlike ModifyPrivilege.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(145)]
		public extern virtual bool ModifyDuressFP(int dwMachineNumber, int dwEnrollNumber, int dwBackupNumber, int dwDuressSetting);
		/// <summary>
		/// The one member with a negative DispId, outside the 1 to 145 run of the others. It is
		/// void and takes no parameters.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(-552)]
		public extern virtual void AboutBox();

		/// <summary>
		/// The add and remove accessors are supplied by the runtime through the source interface
		/// named in ComSourceInterfaces. Handlers run on whatever thread the COM control raises
		/// events on.
		/// </summary>
		public virtual extern event __DSB100PCEvents_OnLogWatchEventHandler OnLogWatch;

		/// <summary>
		/// The one event of the source interface _DSB100PCEvents, which _DSB100PCEvents_Event declares.
		/// </summary>
		public virtual extern event _DSB100PCEvents_OnReceiveEventEventHandler OnReceiveEvent;
	}
}

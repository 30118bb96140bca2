/*
 * Declares the late-bound COM dispatch interface through which managed code drives a device
 * control component. Its members connect over serial or TCP/IP, read and write enrolment records
 * and user names, pull log records, and query or set device state. Calls are routed through
 * IDispatch by the DispId on each member, so those numbers, not the method names or their order,
 * must agree with the component. Most members take a machine number first, return a bool success
 * flag, and hand results back through ref parameters.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SB100BPCLib
{
	/// <summary>
	/// The attributes import this as a hidden, dispatch-only interface of an existing COM
	/// component; the Guid has to match the component's interface ID or casting the control object
	/// to this type fails.
	/// </summary>
	[Guid("507800A4-C816-4182-8DC1-44EEBDCC8620")]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
	[ComImport]
	public interface _DSB100BPC
	{
		/// <summary>
		/// PreserveSig keeps the component's own bool as the return value, so a failure shows up as
		/// false rather than an exception; privilege, enrolment data and password come back through
		/// the ref parameters, with dwEnrollData marshalled as a VARIANT whose run-time type the
		/// component decides.
		/// </summary>
		[DispId(2)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, ref int dwMachinePrivilege, [MarshalAs(UnmanagedType.Struct)] ref object dwEnrollData, ref int dwPassWord);

		/// <summary>
		/// Mirrors GetEnrollData, but only dwEnrollData is passed by ref; it is still sent as a
		/// VARIANT, so the object given must be convertible to one.
		/// </summary>
		[DispId(3)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool SetEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int dwMachinePrivilege, [MarshalAs(UnmanagedType.Struct)] ref object dwEnrollData, int dwPassWord);

		[DispId(4)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool DeleteEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber);

		/// <summary>
		/// Returns nothing but a success flag; no log fields come back from this call.
		/// </summary>
		[DispId(5)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool ReadSuperLogData(int dwMachineNumber);

		/// <summary>
		/// Each call yields one record's fields in the ref integers, with the timestamp split into
		/// year, month, day, hour and minute and no seconds field.
		/// </summary>
		[DispId(6)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetSuperLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwSEnrollNumber, ref int dwSMachineNumber, ref int dwGEnrollNumber, ref int dwGMachineNumber, ref int dwManipulation, ref int dwBackupNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute);

		[DispId(7)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool ReadGeneralLogData(int dwMachineNumber);

		/// <summary>
		/// Same one-record-per-call shape as GetSuperLogData, with a single verify-mode value in
		/// place of the manipulation and backup fields.
		/// </summary>
		[DispId(8)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetGeneralLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute);

		[DispId(9)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool ReadAllSLogData(int dwMachineNumber);

		/// <summary>
		/// Identical signature to GetSuperLogData, so callers can share one set of variables
		/// between the two.
		/// </summary>
		[DispId(10)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetAllSLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwSEnrollNumber, ref int dwSMachineNumber, ref int dwGEnrollNumber, ref int dwGMachineNumber, ref int dwManipulation, ref int dwBackupNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute);

		[DispId(11)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool ReadAllGLogData(int dwMachineNumber);

		/// <summary>
		/// Identical signature to GetGeneralLogData.
		/// </summary>
		[DispId(12)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetAllGLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute);

		/// <summary>
		/// dwStatus selects which status value is wanted; the answer arrives in dwValue.
		/// </summary>
		[DispId(13)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetDeviceStatus(int dwMachineNumber, int dwStatus, ref int dwValue);

		[DispId(14)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetDeviceInfo(int dwMachineNumber, int dwInfo, ref int dwValue);

		/// <summary>
		/// dwInfo selects the setting and dwValue is its new value, the write-side counterpart of
		/// GetDeviceInfo.
		/// </summary>
		[DispId(15)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool SetDeviceInfo(int dwMachineNumber, int dwInfo, int dwValue);

		[DispId(16)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool EnableDevice(int dwMachineNumber, int bFlag);

		[DispId(17)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool EnableUser(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int bFlag);

		/// <summary>
		/// No time values are passed, so the time written to the device cannot come from the
		/// caller's arguments.
		/// </summary>
		[DispId(18)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool SetDeviceTime(int dwMachineNumber);

		/// <summary>
		/// Resolution stops at minutes, and the day of week is returned separately from the date
		/// fields.
		/// </summary>
		[DispId(19)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetDeviceTime(int dwMachineNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwDayOfWeek);

		[DispId(20)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool PowerOnAllDevice();

		[DispId(21)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool PowerOffDevice(int dwMachineNumber);

		[DispId(22)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool ModifyPrivilege(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int dwMachinePrivilege);

		[DispId(23)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool ReadAllUserID(int dwMachineNumber);

		[DispId(24)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetAllUserID(int dwMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwBackupNumber, ref int dwMachinePrivilege, ref int dwEnable);

		/// <summary>
		/// Marshalled as a BSTR by ref, so the component can replace the string object the caller
		/// passed in.
		/// </summary>
		[DispId(25)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetSerialNumber(int dwMachineNumber, [MarshalAs(UnmanagedType.BStr)] ref string lpszSerialNumber);

		[DispId(26)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool ClearKeeperData(int dwMachineNumber);

		/// <summary>
		/// Since failures only show as a false return, this is the way to obtain a numeric error
		/// code afterwards.
		/// </summary>
		[DispId(27)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetLastError(ref int dwErrorCode);

		/// <summary>
		/// Unlike most members this returns an int rather than a success flag, so failure cannot be
		/// told apart by a bool.
		/// </summary>
		[DispId(28)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int GetBackupNumber(int dwMachineNumber);

		[DispId(29)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetProductCode(int dwMachineNumber, [MarshalAs(UnmanagedType.BStr)] ref string lpszProductCode);

		[DispId(30)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool EmptyEnrollData(int dwMachineNumber);

		[DispId(31)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool EmptyGeneralLogData(int dwMachineNumber);

		[DispId(32)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool EmptySuperLogData(int dwMachineNumber);

		/// <summary>
		/// DeviceKind comes before the machine number here, unlike the other members; the name
		/// travels as a VARIANT.
		/// </summary>
		[DispId(33)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetUserName(int DeviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName);

		[DispId(34)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool SetUserName(int DeviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object lpszUserName);

		[DispId(35)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetCompanyName(int dwMachineNumber, [MarshalAs(UnmanagedType.Struct)] ref object dwCompanyName);

		/// <summary>
		/// The setter takes a vKind value that GetCompanyName does not have.
		/// </summary>
		[DispId(36)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool SetCompanyName(int dwMachineNumber, int vKind, [MarshalAs(UnmanagedType.Struct)] ref object dwCompanyName);

		[DispId(37)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetDoorStatus(int dwMachineNumber, ref int dwValue);

		[DispId(38)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool SetDoorStatus(int dwMachineNumber, int dwValue);

		[DispId(39)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool GetBellTime(int dwMachineNumber, ref int dwValue, ref int dwBellInfo);

		/// <summary>
		/// dwBellInfo stays a ref parameter even on the write side, so the component may change it.
		/// </summary>
		[DispId(40)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool SetBellTime(int dwMachineNumber, int dwValue, ref int dwBellInfo);

		[DispId(41)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool ConnectSerial(int dwMachineNumber, int dwCommPort, int dwBaudRate);

		/// <summary>
		/// The address is passed as a ref BSTR, so a string variable rather than a literal is
		/// needed at the call site.
		/// </summary>
		[DispId(42)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		bool ConnectTcpip(int dwMachineNumber, [MarshalAs(UnmanagedType.BStr)] ref string lpszIPAddress, int dwPortNumber, int dwPassWord);

		/// <summary>
		/// Takes no machine number and returns nothing, so a failed disconnect cannot be detected
		/// through this call.
		/// </summary>
		[DispId(43)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Disconnect();

		/// <summary>
		/// -552 is the standard COM dispatch ID for a control's About box.
		/// </summary>
		[DispId(-552)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void AboutBox();
	}
}

// Stand-in for the SB100BPC ActiveX control (interface SB100BPCLib._DSB100BPC of SB100BPCLib),
// hosted on a form and answering from the stand-in terminal (Terminal.cs). The members the program
// calls work; the rest of the interface is not supported.
using System;
using LanroBex.Stubs;
using SB100BPCLib;

namespace AxSB100BPCLib
{
    /// <summary>Stand-in for the SB100BPC terminal control: Read... loads, Get... walks one record per call.</summary>
    public class AxSB100BPC : HostedControl, _DSB100BPC
    {
        /// <summary>Templates travel as one number per byte, at least this many numbers.</summary>
        const int TemplateSize = 354;

        bool connected;
        int userPos, logPos;

        public virtual bool ConnectTcpip(int dwMachineNumber, ref string lpszIPAddress, int dwPortNumber, int dwPassWord)
        {
            connected = Terminal.Connect(lpszIPAddress);
            return connected;
        }

        public virtual void Disconnect() => connected = false;

        /// <summary>
        /// This stub ignores bFlag and dwMachineNumber and only reports whether ConnectTcpip
        /// succeeded. The real control uses bFlag to enable or disable the terminal while data is
        /// transferred.
        /// </summary>
        public virtual bool EnableDevice(int dwMachineNumber, int bFlag) => connected;

        public virtual bool ReadAllUserID(int dwMachineNumber) => Read(ref userPos);

        public virtual bool ReadAllGLogData(int dwMachineNumber) => Read(ref logPos);

        public virtual bool GetAllUserID(int dwMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwBackupNumber, ref int dwMachinePrivilege, ref int dwEnable)
        {
            if (!connected || !Terminal.Entry(userPos, out dwEnrollNumber, out dwBackupNumber, out dwMachinePrivilege, out dwEnable)) return false;
            userPos++;
            dwEMachineNumber = dwMachineNumber;
            return true;
        }

        public virtual bool GetEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, ref int dwMachinePrivilege, ref object dwEnrollData, ref int dwPassWord)
        {
            string data = connected ? Terminal.Template(dwEnrollNumber, dwBackupNumber) : null;
            if (data == null) return false;
            var numbers = new int[Math.Max(TemplateSize, data.Length)];
            for (int i = 0; i < data.Length; i++) numbers[i] = data[i];
            dwEnrollData = numbers;
            return true;
        }

        public virtual bool SetEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int dwMachinePrivilege, ref object dwEnrollData, int dwPassWord)
        {
            if (!connected || !(dwEnrollData is int[] numbers)) return false;
            var data = new char[numbers.Length];
            for (int i = 0; i < numbers.Length; i++) data[i] = (char)numbers[i];
            return Terminal.SetTemplate(dwEnrollNumber, dwBackupNumber, new string(data).TrimEnd('\0'));
        }

        public virtual bool GetAllGLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute)
        {
            if (!connected || !Terminal.Log(logPos, out dwEnrollNumber, out dwVerifyMode, out _, out dwYear, out dwMonth, out dwDay, out dwHour, out dwMinute)) return false;
            logPos++;
            dwTMachineNumber = dwEMachineNumber = dwMachineNumber;
            return true;
        }

        /// <summary>
        /// The real ReadAllUserID and ReadAllGLogData load the machine's records into the control's
        /// memory. This stub loads nothing: it only rewinds the cursor that the matching Get...
        /// method advances, because Terminal answers each entry by index.
        /// </summary>
        bool Read(ref int pos)
        {
            pos = 0;
            return connected;
        }

        // Not called by the program.
        bool _DSB100BPC.DeleteEnrollData(int a, int b, int c, int d) => throw new NotSupportedException();
        bool _DSB100BPC.ReadSuperLogData(int a) => throw new NotSupportedException();
        bool _DSB100BPC.GetSuperLogData(int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref int j, ref int k, ref int l, ref int m) => throw new NotSupportedException();
        bool _DSB100BPC.ReadGeneralLogData(int a) => throw new NotSupportedException();
        bool _DSB100BPC.GetGeneralLogData(int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref int j) => throw new NotSupportedException();
        bool _DSB100BPC.ReadAllSLogData(int a) => throw new NotSupportedException();
        bool _DSB100BPC.GetAllSLogData(int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref int j, ref int k, ref int l, ref int m) => throw new NotSupportedException();
        bool _DSB100BPC.GetDeviceStatus(int a, int b, ref int c) => throw new NotSupportedException();
        bool _DSB100BPC.GetDeviceInfo(int a, int b, ref int c) => throw new NotSupportedException();
        bool _DSB100BPC.SetDeviceInfo(int a, int b, int c) => throw new NotSupportedException();
        bool _DSB100BPC.EnableUser(int a, int b, int c, int d, int e) => throw new NotSupportedException();
        bool _DSB100BPC.SetDeviceTime(int a) => throw new NotSupportedException();
        bool _DSB100BPC.GetDeviceTime(int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g) => throw new NotSupportedException();
        bool _DSB100BPC.PowerOnAllDevice() => throw new NotSupportedException();
        bool _DSB100BPC.PowerOffDevice(int a) => throw new NotSupportedException();
        bool _DSB100BPC.ModifyPrivilege(int a, int b, int c, int d, int e) => throw new NotSupportedException();
        bool _DSB100BPC.GetSerialNumber(int a, ref string b) => throw new NotSupportedException();
        bool _DSB100BPC.ClearKeeperData(int a) => throw new NotSupportedException();
        bool _DSB100BPC.GetLastError(ref int a) => throw new NotSupportedException();
        int _DSB100BPC.GetBackupNumber(int a) => throw new NotSupportedException();
        bool _DSB100BPC.GetProductCode(int a, ref string b) => throw new NotSupportedException();
        bool _DSB100BPC.EmptyEnrollData(int a) => throw new NotSupportedException();
        bool _DSB100BPC.EmptyGeneralLogData(int a) => throw new NotSupportedException();
        bool _DSB100BPC.EmptySuperLogData(int a) => throw new NotSupportedException();
        bool _DSB100BPC.GetUserName(int a, int b, int c, int d, ref object e) => throw new NotSupportedException();
        bool _DSB100BPC.SetUserName(int a, int b, int c, int d, ref object e) => throw new NotSupportedException();
        bool _DSB100BPC.GetCompanyName(int a, ref object b) => throw new NotSupportedException();
        bool _DSB100BPC.SetCompanyName(int a, int b, ref object c) => throw new NotSupportedException();
        bool _DSB100BPC.GetDoorStatus(int a, ref int b) => throw new NotSupportedException();
        bool _DSB100BPC.SetDoorStatus(int a, int b) => throw new NotSupportedException();
        bool _DSB100BPC.GetBellTime(int a, ref int b, ref int c) => throw new NotSupportedException();
        bool _DSB100BPC.SetBellTime(int a, int b, ref int c) => throw new NotSupportedException();
        bool _DSB100BPC.ConnectSerial(int a, int b, int c) => throw new NotSupportedException();
        void _DSB100BPC.AboutBox() => throw new NotSupportedException();
    }
}

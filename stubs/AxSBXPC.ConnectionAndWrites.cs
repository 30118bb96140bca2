// Stand-in for the SBXPC ActiveX control's members that the upload dialog (Dai_Upload) calls:
// connecting to the stand-in terminal (Terminal.cs) and writing users' names, privileges and
// fingerprint templates to it.
using System.Runtime.InteropServices;
using LanroBex.Stubs;

namespace AxSBXPCLib
{
    public partial class AxSBXPC
    {
        bool machineConnected;

        /// <summary>Adds or changes a user; a negative privilege or a null name keeps that part.</summary>
        [DllImport("LanroTerminal", EntryPoint = "term_set_user")]
        static extern bool SetUser(int enroll, int privilege, string name);

        public virtual bool ConnectTcpip(int dwMachineNumber, string lpszIPAddress, int dwPortNumber, int dwPassWord)
            => machineConnected = Terminal.Connect(lpszIPAddress);

        public virtual void Disconnect() => machineConnected = false;

        public virtual bool EnableDevice(int dwMachineNumber, int bFlag) => machineConnected;

        /// <summary>Templates travel as one number per byte, as the SB100BPC stand-in's do.</summary>
        public virtual bool SetEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber, int dwMachinePrivilege, ref object dwEnrollData, int dwPassWord)
        {
            if (!machineConnected || !(dwEnrollData is int[] numbers)) return false;
            var data = new char[numbers.Length];
            for (int i = 0; i < numbers.Length; i++) data[i] = (char)numbers[i];
            return SetUser(dwEnrollNumber, dwMachinePrivilege, null)
                && Terminal.SetTemplate(dwEnrollNumber, dwBackupNumber, new string(data).TrimEnd('\0'));
        }

        public virtual bool SetUserName(int DeviceKind, int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, ref object ObjName)
        {
            return machineConnected && ObjName is string name && SetUser(dwEnrollNumber, -1, name);
        }
    }
}

// Stand-in for the SBXPC terminal control (AxSBXPCLib.AxSBXPC): the members the machines screen
// calls on it for a G2 clock, on the stand-in terminal (the hosting part is in AxControls.cs, the
// connection in AxSBXPC.ConnectionAndWrites.cs).
using LanroBex.Stubs;

namespace AxSBXPCLib
{
    public partial class AxSBXPC
    {
        // machineConnected, ConnectTcpip and Disconnect are in AxSBXPC.ConnectionAndWrites.cs.
        int machineUserPos;

        public virtual bool ReadAllUserID(int dwMachineNumber)
        {
            machineUserPos = 0;
            return machineConnected;
        }

        /// <summary>One entry per enrolment (fingerprint or password) of each user.</summary>
        public virtual bool GetAllUserID(int dwMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwBackupNumber, ref int dwMachinePrivilege, ref int dwEnable)
        {
            if (!machineConnected || !Terminal.Entry(machineUserPos, out dwEnrollNumber, out dwBackupNumber, out dwMachinePrivilege, out dwEnable)) return false;
            machineUserPos++;
            dwEMachineNumber = dwMachineNumber;
            return true;
        }

        public virtual bool GetUserName(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, ref string lpszUserName)
        {
            string name = machineConnected ? Terminal.UserName(dwEnrollNumber) : null;
            if (name == null) return false;
            lpszUserName = name;
            return true;
        }

        public virtual bool GetDeviceTime(int dwMachineNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwDayOfWeek)
        {
            if (!machineConnected) return false;
            Terminal.GetTime(out dwYear, out dwMonth, out dwDay, out dwHour, out dwMinute, out _, out dwDayOfWeek);
            return true;
        }

        /// <summary>Sets the clock to the computer's time.</summary>
        public virtual bool SetDeviceTime(int dwMachineNumber)
        {
            if (machineConnected) Terminal.SetTimeToNow();
            return machineConnected;
        }

        public virtual bool DeleteEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber)
            => machineConnected && Terminal.DeleteUser(dwEnrollNumber);
    }
}

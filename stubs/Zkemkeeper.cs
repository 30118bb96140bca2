// Stand-in for the zkemkeeper SDK (its COM class CZKEM), on the stand-in terminal (Terminal.cs):
// only the members the program calls.
using LanroBex.Stubs;

namespace zkemkeeper
{
    /// <summary>Stand-in for the zkemkeeper terminal object: Read... loads, Get... walks one record per call.</summary>
    public partial class CZKEM
    {
        bool connected;
        int userPos, logPos, errorCode;

        public int BASE64 { get; set; }

        public virtual bool Connect_Net(string IPAdd, int Portl)
        {
            connected = Terminal.Connect(IPAdd);
            errorCode = connected ? 0 : -1;
            return connected;
        }

        public virtual bool RegEvent(int dwMachineNumber, int EventMask) => connected;

        /// <summary>
        /// In this stub bFlag is ignored and the call only reports whether Connect_Net succeeded,
        /// whereas the zkemkeeper SDK uses it to lock or unlock the terminal.
        /// </summary>
        public virtual bool EnableDevice(int dwMachineNumber, bool bFlag) => connected;

        public virtual bool GetLastError(ref int dwErrorCode)
        {
            dwErrorCode = errorCode;
            return true;
        }

        public virtual bool ReadAllUserID(int dwMachineNumber) => Read(ref userPos);

        /// <summary>Reads users and templates alike, so it starts the user walk again too.</summary>
        public virtual bool ReadAllTemplate(int dwMachineNumber) => Read(ref userPos);

        public virtual bool ReadGeneralLogData(int dwMachineNumber) => Read(ref logPos);

        public virtual bool GetAllUserInfo(int dwMachineNumber, ref int dwEnrollNumber, ref string Name, ref string Password, ref int Privilege, ref bool Enabled)
        {
            if (!connected || !Terminal.User(userPos, out int enroll, out string name, out int privilege, out bool enabled)) return false;
            userPos++;
            // Password is always empty in this stub, whereas the zkemkeeper SDK returns the user's
            // stored password.
            dwEnrollNumber = enroll; Name = name; Password = ""; Privilege = privilege; Enabled = enabled;
            return true;
        }

        public virtual bool SSR_GetAllUserInfo(int dwMachineNumber, out string dwEnrollNumber, out string Name, out string Password, out int Privilege, out bool Enabled)
        {
            int enroll = 0;
            Name = Password = dwEnrollNumber = ""; Privilege = 0; Enabled = false;
            if (!GetAllUserInfo(dwMachineNumber, ref enroll, ref Name, ref Password, ref Privilege, ref Enabled)) return false;
            dwEnrollNumber = enroll.ToString();
            return true;
        }

        public virtual bool GetUserTmpStr(int dwMachineNumber, int dwEnrollNumber, int dwFingerIndex, ref string TmpData, ref int TmpLength)
        {
            string data = connected ? Terminal.Template(dwEnrollNumber, dwFingerIndex) : null;
            if (data == null) return false;
            TmpData = data;
            TmpLength = data.Length;
            return true;
        }

        public virtual bool SSR_GetUserTmpStr(int dwMachineNumber, string dwEnrollNumber, int dwFingerIndex, out string TmpData, out int TmpLength)
        {
            TmpData = ""; TmpLength = 0;
            return int.TryParse(dwEnrollNumber, out int enroll) && GetUserTmpStr(dwMachineNumber, enroll, dwFingerIndex, ref TmpData, ref TmpLength);
        }

        public virtual bool GetGeneralLogData(int dwMachineNumber, ref int dwTMachineNumber, ref int dwEnrollNumber, ref int dwEMachineNumber, ref int dwVerifyMode, ref int dwInOutMode, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute)
        {
            if (!connected || !Terminal.Log(logPos, out dwEnrollNumber, out dwVerifyMode, out dwInOutMode, out dwYear, out dwMonth, out dwDay, out dwHour, out dwMinute)) return false;
            logPos++;
            dwTMachineNumber = dwEMachineNumber = dwMachineNumber;
            return true;
        }

        bool Read(ref int pos)
        {
            pos = 0;
            errorCode = connected ? 0 : -1;
            return connected;
        }
    }

    /// <summary>The class behind CZKEM, as the SDK names it.</summary>
    public class CZKEMClass : CZKEM
    {
    }
}

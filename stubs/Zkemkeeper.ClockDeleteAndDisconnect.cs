// Stand-in for the zkemkeeper SDK (its COM class CZKEM): the members the machines screen calls,
// on the stand-in terminal (the rest of the class is in Zkemkeeper.cs).
using LanroBex.Stubs;

namespace zkemkeeper
{
    public partial class CZKEM
    {
        public virtual void Disconnect() => connected = false;

        public virtual bool GetDeviceTime(int dwMachineNumber, ref int dwYear, ref int dwMonth, ref int dwDay, ref int dwHour, ref int dwMinute, ref int dwSecond)
        {
            if (!connected) return false;
            Terminal.GetTime(out dwYear, out dwMonth, out dwDay, out dwHour, out dwMinute, out dwSecond, out _);
            return true;
        }

        /// <summary>Sets the clock to the computer's time.</summary>
        public virtual bool SetDeviceTime(int dwMachineNumber)
        {
            if (connected) Terminal.SetTimeToNow();
            return connected;
        }

        /// <summary>Backup number 12 takes the whole user; the stand-in takes the whole user for any.</summary>
        public virtual bool DeleteEnrollData(int dwMachineNumber, int dwEnrollNumber, int dwEMachineNumber, int dwBackupNumber)
            => connected && Terminal.DeleteUser(dwEnrollNumber);
    }
}

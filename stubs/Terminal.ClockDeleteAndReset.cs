// Stand-in for a fingerprint time clock: the stand-in terminal's clock and the removal of a user,
// for the managed SDK stand-ins (the rest of the class is in Terminal.cs).
using System;
using System.Runtime.InteropServices;

namespace LanroBex.Stubs
{
    public static partial class Terminal
    {
        /// <summary>Takes the user, with the user's templates, off the terminal; false when there is none.</summary>
        [DllImport(Lib, EntryPoint = "term_delete_user")]
        public static extern bool DeleteUser(int enroll);

        /// <summary>Back to the seed file: users, templates, logs and clock as the terminal started.</summary>
        [DllImport(Lib, EntryPoint = "term_reset")]
        public static extern void Reset();

        [DllImport(Lib, EntryPoint = "term_get_time")]
        public static extern void GetTime(out int year, out int month, out int day, out int hour, out int minute, out int second, out int weekday);

        [DllImport(Lib, EntryPoint = "term_set_time")]
        static extern void term_set_time(int year, int month, int day, int hour, int minute, int second);

        /// <summary>Sets the terminal's clock to the computer's time.</summary>
        public static void SetTimeToNow()
        {
            DateTime t = DateTime.Now;
            term_set_time(t.Year, t.Month, t.Day, t.Hour, t.Minute, t.Second);
        }
    }
}

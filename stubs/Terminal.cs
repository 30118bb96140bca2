// Stand-in for a fingerprint time clock: the managed SDK stand-ins' way to the one stand-in
// terminal (native/terminal.c, built as libLanroTerminal.so), which the native SDK stand-ins share.
using System;
using System.Runtime.InteropServices;

namespace LanroBex.Stubs
{
    /// <summary>The stand-in terminal: users, their enrolments and templates, and attendance logs.</summary>
    public static partial class Terminal
    {
        const string Lib = "LanroTerminal";

        /// <summary>True for 127.0.0.1, the only address the terminal answers at.</summary>
        [DllImport(Lib, EntryPoint = "term_connect")]
        public static extern bool Connect(string ip);

        [DllImport(Lib, EntryPoint = "term_user")]
        static extern bool term_user(int i, out int enroll, out int privilege, out int enabled, out IntPtr name);

        [DllImport(Lib, EntryPoint = "term_user_name")]
        static extern IntPtr term_user_name(int enroll);

        /// <summary>One entry per enrolment: each fingerprint (backup 0-9), or 10 for a user without one.</summary>
        [DllImport(Lib, EntryPoint = "term_entry")]
        public static extern bool Entry(int i, out int enroll, out int backup, out int privilege, out int enabled);

        [DllImport(Lib, EntryPoint = "term_template")]
        static extern IntPtr term_template(int enroll, int finger);

        [DllImport(Lib, EntryPoint = "term_set_template")]
        public static extern bool SetTemplate(int enroll, int finger, string data);

        [DllImport(Lib, EntryPoint = "term_log")]
        public static extern bool Log(int i, out int enroll, out int verify, out int inout, out int year, out int month, out int day, out int hour, out int minute);

        public static bool User(int i, out int enroll, out string name, out int privilege, out bool enabled)
        {
            bool found = term_user(i, out enroll, out privilege, out int flag, out IntPtr p);
            name = found ? Marshal.PtrToStringAnsi(p) : null;
            enabled = flag != 0;
            return found;
        }

        /// <summary>The user's name, or null when no user has that number.</summary>
        public static string UserName(int enroll) => Marshal.PtrToStringAnsi(term_user_name(enroll));

        /// <summary>The template under that enrolment, or null.</summary>
        public static string Template(int enroll, int finger) => Marshal.PtrToStringAnsi(term_template(enroll, finger));
    }
}

/* Stand-in for a fingerprint time clock: the one terminal that the SDK stand-ins talk to, in
   libLanroTerminal.so (one copy per process, shared by the native SDK stand-ins and, through
   LanroBex.Stubs.Terminal, the managed ones). Seeded from terminal.txt beside the library. */
int term_connect(const char *ip);
int term_user_count(void);
int term_user(int i, int *enroll, int *privilege, int *enabled, const char **name);
const char *term_user_name(int enroll);
int term_entry_count(void);
int term_entry(int i, int *enroll, int *backup, int *privilege, int *enabled);
const char *term_template(int enroll, int finger);
int term_set_template(int enroll, int finger, const char *data);
int term_log_count(void);
int term_log(int i, int *enroll, int *verify, int *inout, int *year, int *month, int *day, int *hour, int *minute);
int term_delete_user(int enroll);
void term_get_time(int *year, int *month, int *day, int *hour, int *minute, int *second, int *weekday);
void term_set_time(int year, int month, int day, int hour, int minute, int second);
void term_reset(void);
int term_set_user(int enroll, int privilege, const char *name);

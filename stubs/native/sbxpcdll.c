/* Stand-in for SBXPCDLL.dll, the G8 clocks' C SDK that the program declares in callGseries8:
   walks the stand-in terminal (terminal.c). */
#include <string.h>
#include <time.h>
#include "terminal.h"

static int connected, user_pos, log_pos;

int OpenCommPort(int machine, int baud_rate, int comm_port, const char *ip, int port, int password, int connect_type)
{
    connected = term_connect(ip);
    return connected;
}

void CloseCommPort(void) { connected = 0; }

int EnableDevice(int machine, int flag) { return connected; }

int ReadAllGLogData(int machine)
{
    log_pos = 0;
    return connected;
}

int GetAllGLogData(int machine, int *tmachine, int *enroll, int *emachine, int *verify,
                   int *year, int *month, int *day, int *hour, int *minute, int *second)
{
    int inout;
    if (!connected || !term_log(log_pos++, enroll, verify, &inout, year, month, day, hour, minute)) return 0;
    *tmachine = *emachine = machine;
    *second = 0;
    return 1;
}

int ReadAllUserID(int machine)
{
    user_pos = 0;
    return connected;
}

int GetAllUserID(int machine, int *enroll, int *emachine, int *backup, int *privilege, int *enabled)
{
    if (!connected || !term_entry(user_pos++, enroll, backup, privilege, enabled)) return 0;
    *emachine = machine;
    return 1;
}

int GetEnrollData(int machine, int enroll, int emachine, int backup, int *privilege, char **data, int *password)
{
    const char *t = connected ? term_template(enroll, backup) : NULL;
    if (!t) return 0;
    *data = strdup(t);
    return 1;
}

int GetUserName(int device_kind, int machine, int enroll, int emachine, char **name)
{
    const char *n = connected ? term_user_name(enroll) : NULL;
    if (!n) return 0;
    *name = strdup(n);
    return 1;
}

int GetDeviceTime(int machine, int *year, int *month, int *day, int *hour, int *minute, int *weekday)
{
    int second;
    if (!connected) return 0;
    term_get_time(year, month, day, hour, minute, &second, weekday);
    return 1;
}

/* Sets the clock to the computer's time. */
int SetDeviceTime(int machine)
{
    time_t t = time(NULL);
    struct tm tm;
    if (!connected) return 0;
    localtime_r(&t, &tm);
    term_set_time(tm.tm_year + 1900, tm.tm_mon + 1, tm.tm_mday, tm.tm_hour, tm.tm_min, tm.tm_sec);
    return 1;
}

int DeleteEnrollData(int machine, int enroll, int emachine, int backup)
{
    return connected && term_delete_user(enroll);
}

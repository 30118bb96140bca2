/* Stand-in for FKAttend.dll, the G6 clocks' C SDK whose FK_ functions the program declares
   (FKAttend.vb): walks the stand-in terminal (terminal.c). One connection, handle 1. */
#include <stdlib.h>
#include <string.h>
#include "terminal.h"

#define RUN_SUCCESS 1
#define RUNERR_NO_OPEN_COMM (-2)
#define RUNERR_DATAARRAY_END (-7)
#define RUNERR_DATAARRAY_NONE (-8)

static int connected, user_pos, log_pos;

int FK_ConnectNet(int machine, const char *ip, int port, int timeout, int protocol, int password, int license)
{
    connected = term_connect(ip);
    return connected;
}

void FK_DisConnect(int handle) { connected = 0; }

int FK_EnableDevice(int handle, int flag) { return connected ? RUN_SUCCESS : RUNERR_NO_OPEN_COMM; }

int FK_ReadAllUserID(int handle)
{
    user_pos = 0;
    return connected ? RUN_SUCCESS : RUNERR_NO_OPEN_COMM;
}

int FK_GetAllUserID(int handle, int *enroll, int *backup, int *privilege, int *enabled)
{
    if (!connected) return RUNERR_NO_OPEN_COMM;
    return term_entry(user_pos++, enroll, backup, privilege, enabled) ? RUN_SUCCESS : RUNERR_DATAARRAY_END;
}

int FK_GetEnrollDataWithString(int handle, int enroll, int backup, int *privilege, char **data)
{
    const char *t = connected ? term_template(enroll, backup) : NULL;
    if (!t) return connected ? RUNERR_DATAARRAY_NONE : RUNERR_NO_OPEN_COMM;
    *privilege = 0;
    *data = strdup(t);
    return RUN_SUCCESS;
}

int FK_GetUserName(int handle, int enroll, char **name)
{
    const char *n = connected ? term_user_name(enroll) : NULL;
    if (!n) return connected ? RUNERR_DATAARRAY_NONE : RUNERR_NO_OPEN_COMM;
    *name = strdup(n);
    return RUN_SUCCESS;
}

int FK_LoadGeneralLogData(int handle, int read_mark)
{
    log_pos = 0;
    return connected ? RUN_SUCCESS : RUNERR_NO_OPEN_COMM;
}

/* The log time comes back as an OLE Automation date: days since 1899-12-30. */
int FK_GetGeneralLogData(int handle, int *enroll, int *verify, int *inout, double *when)
{
    int y, m, d, h, mi;
    if (!connected) return RUNERR_NO_OPEN_COMM;
    if (!term_log(log_pos++, enroll, verify, inout, &y, &m, &d, &h, &mi)) return RUNERR_DATAARRAY_END;
    y -= m <= 2;
    long era_days = 365L * y + y / 4 - y / 100 + y / 400 + (153 * (m + (m > 2 ? -3 : 9)) + 2) / 5 + d - 1;
    *when = era_days - 693899 + (h * 60 + mi) / 1440.0;
    return RUN_SUCCESS;
}

/* The clock's time, as an OLE Automation date both ways. */
int FK_GetDeviceTime(int handle, double *when)
{
    int y, m, d, h, mi, s, wd;
    if (!connected) return RUNERR_NO_OPEN_COMM;
    term_get_time(&y, &m, &d, &h, &mi, &s, &wd);
    y -= m <= 2;
    long era_days = 365L * y + y / 4 - y / 100 + y / 400 + (153 * (m + (m > 2 ? -3 : 9)) + 2) / 5 + d - 1;
    *when = era_days - 693899 + ((h * 60 + mi) * 60 + s) / 86400.0;
    return RUN_SUCCESS;
}

int FK_SetDeviceTime(int handle, double when)
{
    if (!connected) return RUNERR_NO_OPEN_COMM;
    long days = (long)when + 2415019 + 32044; /* Julian day number, then to the civil date */
    long a = (4 * days + 3) / 146097, b = days - 146097 * a / 4, c = (4 * b + 3) / 1461, e = b - 1461 * c / 4, m = (5 * e + 2) / 153;
    int secs = (int)((when - (long)when) * 86400 + 0.5);
    term_set_time(100 * a + c - 4800 + m / 10, m + 3 - 12 * (m / 10), e - (153 * m + 2) / 5 + 1, secs / 3600, secs / 60 % 60, secs % 60);
    return RUN_SUCCESS;
}

int FK_DeleteEnrollData(int handle, int enroll, int backup)
{
    if (!connected) return RUNERR_NO_OPEN_COMM;
    return term_delete_user(enroll) ? RUN_SUCCESS : RUNERR_DATAARRAY_NONE;
}

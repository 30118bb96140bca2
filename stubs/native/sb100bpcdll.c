/* Stand-in for SB100BPCDLL.dll, the C SDK that the program declares in callSeries2 (its numbers
   are passed by value as 64-bit Longs): answers from the stand-in terminal (terminal.c). */
#include "terminal.h"

static int connected, log_pos;

int ConnectTcpip(int machine, const char *ip, int port, int password)
{
    connected = term_connect(ip);
    return connected;
}

int ReadAllGLogData(int machine)
{
    log_pos = 0;
    return connected;
}

int GetAllGLogData(long long machine, long long tmachine, long long enroll, long long emachine, long long verify,
                   long long year, long long month, long long day, long long hour, long long minute)
{
    return connected && log_pos++ < term_log_count();
}

int EnableDevice(long long machine, long long flag) { return connected; }
int GetDeviceStatus(long long machine, long long status, long long value) { return connected; }
int GetSerialNumber(long long machine, const char *serial) { return connected; }
int ModifyPrivilege(long long machine, long long enroll, long long emachine, long long backup, long long privilege) { return connected; }
int GetProductCode(long long machine, const char *code) { return connected; }

/* Stand-in for a fingerprint time clock (no device on this machine): users, fingerprint templates
   and attendance logs, seeded from terminal.txt beside this library and kept in memory while the
   program runs, with what the program writes to it. Answers at 127.0.0.1 only. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <libgen.h>
#include <pthread.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>
#include "terminal.h"

#define MAXREC 256

struct user { int enroll, privilege, enabled; char *name; };
struct tmpl { int enroll, finger; char *data; };
struct glog { int enroll, verify, inout, year, month, day, hour, minute; };

static struct user users[MAXREC];
static struct tmpl tmpls[MAXREC];
static struct glog logs[MAXREC];
static int nusers, ntmpls, nlogs;
static time_t clock_offset; /* the clock's time less the computer's */
static pthread_once_t loaded = PTHREAD_ONCE_INIT;

static void load(void)
{
    Dl_info info;
    char path[4096], line[1024];
    int n, y, mo, d, h, mi;
    if (!dladdr((void *)load, &info)) return;
    snprintf(path, sizeof path, "%s", info.dli_fname);
    snprintf(line, sizeof line, "%s/terminal.txt", dirname(path));
    FILE *f = fopen(line, "r");
    if (!f) return;
    while (fgets(line, sizeof line, f)) {
        line[strcspn(line, "\r\n")] = 0;
        struct user *u = &users[nusers];
        struct tmpl *t = &tmpls[ntmpls];
        struct glog *g = &logs[nlogs];
        if (nusers < MAXREC && sscanf(line, "user %d %d %d %n", &u->enroll, &u->privilege, &u->enabled, &n) == 3) {
            u->name = strdup(line + n);
            nusers++;
        } else if (ntmpls < MAXREC && sscanf(line, "template %d %d %n", &t->enroll, &t->finger, &n) == 2) {
            t->data = strdup(line + n);
            ntmpls++;
        } else if (nlogs < MAXREC && sscanf(line, "log %d %d %d %d-%d-%d %d:%d", &g->enroll, &g->verify, &g->inout,
                                            &g->year, &g->month, &g->day, &g->hour, &g->minute) == 8) {
            nlogs++;
        } else if (sscanf(line, "clock %d-%d-%d %d:%d", &y, &mo, &d, &h, &mi) == 5) {
            term_set_time(y, mo, d, h, mi, 0);
        }
    }
    fclose(f);
}

int term_connect(const char *ip)
{
    pthread_once(&loaded, load);
    return ip && strcmp(ip, "127.0.0.1") == 0;
}

int term_user_count(void) { pthread_once(&loaded, load); return nusers; }
static int term_template_count(void) { pthread_once(&loaded, load); return ntmpls; }

int term_user(int i, int *enroll, int *privilege, int *enabled, const char **name)
{
    if (i < 0 || i >= term_user_count()) return 0;
    *enroll = users[i].enroll; *privilege = users[i].privilege; *enabled = users[i].enabled; *name = users[i].name;
    return 1;
}

const char *term_user_name(int enroll)
{
    for (int i = 0; i < term_user_count(); i++)
        if (users[i].enroll == enroll) return users[i].name;
    return NULL;
}

/* The G-series user lists hold one entry per enrolment: each fingerprint (backup number 0-9),
   or backup number 10 (a password) for a user without one. */
static int entries(int want, int *enroll, int *backup, int *privilege, int *enabled)
{
    int k = 0;
    for (int i = 0; i < term_user_count(); i++) {
        int found = 0;
        for (int j = 0; j <= ntmpls; j++) {
            if (j < ntmpls ? tmpls[j].enroll != users[i].enroll : found) continue;
            found = 1;
            if (k++ == want) {
                *enroll = users[i].enroll; *backup = j < ntmpls ? tmpls[j].finger : 10;
                *privilege = users[i].privilege; *enabled = users[i].enabled;
                return 1;
            }
        }
    }
    return want < 0 ? k : 0;
}

int term_entry_count(void) { int a, b, c, d; return entries(-1, &a, &b, &c, &d); }

int term_entry(int i, int *enroll, int *backup, int *privilege, int *enabled)
{
    return i >= 0 && entries(i, enroll, backup, privilege, enabled);
}

const char *term_template(int enroll, int finger)
{
    for (int j = 0; j < term_template_count(); j++)
        if (tmpls[j].enroll == enroll && tmpls[j].finger == finger) return tmpls[j].data;
    return NULL;
}

/* Keeps a template the program uploads, in place of the one under the same enrolment. */
int term_set_template(int enroll, int finger, const char *data)
{
    int j = 0;
    while (j < term_template_count() && !(tmpls[j].enroll == enroll && tmpls[j].finger == finger)) j++;
    if (j == MAXREC) return 0;
    if (j == ntmpls) { tmpls[j].enroll = enroll; tmpls[j].finger = finger; ntmpls++; }
    tmpls[j].data = strdup(data);
    return 1;
}

int term_log_count(void) { pthread_once(&loaded, load); return nlogs; }

int term_log(int i, int *enroll, int *verify, int *inout, int *year, int *month, int *day, int *hour, int *minute)
{
    if (i < 0 || i >= term_log_count()) return 0;
    struct glog *g = &logs[i];
    *enroll = g->enroll; *verify = g->verify; *inout = g->inout;
    *year = g->year; *month = g->month; *day = g->day; *hour = g->hour; *minute = g->minute;
    return 1;
}

/* Keeps a user the program uploads, adding one for a new enrolment number; a negative privilege
   or a NULL name leaves that part as it was. */
int term_set_user(int enroll, int privilege, const char *name)
{
    int i = 0;
    while (i < term_user_count() && users[i].enroll != enroll) i++;
    if (i == MAXREC) return 0;
    if (i == nusers) { users[i].enroll = enroll; users[i].privilege = 0; users[i].enabled = 1; users[i].name = ""; nusers++; }
    if (privilege >= 0) users[i].privilege = privilege;
    if (name) users[i].name = strdup(name);
    return 1;
}

/* Takes the user off the clock, with the user's templates. */
int term_delete_user(int enroll)
{
    int i = 0, j, k = 0;
    while (i < term_user_count() && users[i].enroll != enroll) i++;
    if (i == nusers) return 0;
    memmove(&users[i], &users[i + 1], (nusers - i - 1) * sizeof users[0]);
    nusers--;
    for (j = 0; j < ntmpls; j++)
        if (tmpls[j].enroll != enroll) tmpls[k++] = tmpls[j];
    ntmpls = k;
    return 1;
}

/* The clock's date and time: the computer's, moved by what was set (or seeded as "clock"). */
void term_get_time(int *year, int *month, int *day, int *hour, int *minute, int *second, int *weekday)
{
    pthread_once(&loaded, load);
    time_t t = time(NULL) + clock_offset;
    struct tm tm;
    localtime_r(&t, &tm);
    *year = tm.tm_year + 1900; *month = tm.tm_mon + 1; *day = tm.tm_mday;
    *hour = tm.tm_hour; *minute = tm.tm_min; *second = tm.tm_sec; *weekday = tm.tm_wday;
}

void term_set_time(int year, int month, int day, int hour, int minute, int second)
{
    struct tm tm = {0};
    tm.tm_year = year - 1900; tm.tm_mon = month - 1; tm.tm_mday = day;
    tm.tm_hour = hour; tm.tm_min = minute; tm.tm_sec = second; tm.tm_isdst = -1;
    clock_offset = mktime(&tm) - time(NULL);
}

/* Back to the seed: what the program wrote is dropped (for tests that change the terminal). */
void term_reset(void)
{
    pthread_once(&loaded, load);
    nusers = ntmpls = nlogs = 0;
    clock_offset = 0;
    load();
}

/* Stands in for PyroTrans's batch interface PyroBatch (PyroBatch.dll), which TransmitToOffice
 * calls to send the driver files to the office and fetch the office's files. It runs the script
 * commands the code sends against a local folder that plays the office: $ET_OFFICE (default
 * ~/office). Remote directories are taken under that folder; local directories are used as the
 * program names them. Each reply is written into lpResult as "[nnn] text", nnn 2xx on success.
 *
 * Commands: START, Connect -P 'conn','user','pwd', LocalChDir('dir'), RemoteChDir('dir'),
 * Put <pattern>, Get <file>, GetSync [-nm] <file> (only when the office's copy is newer), TERM.
 * lpResult comes as the address of the reply buffer: the declaration passes it ByRef as LPStr,
 * since Mono cannot marshal VB's ByVal-string buffers (VBByRefStr). */
#define _GNU_SOURCE
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <stdint.h>
#include <strings.h>
#include <dirent.h>
#include <fnmatch.h>
#include <sys/stat.h>
#include <utime.h>

static int started, connected;
static char office[4096], local_dir[4096] = ".", remote_dir[4096] = "";

static int64_t reply(char **resp, const int64_t *len, int code, const char *text)
{
    char *res = resp ? *resp : NULL;
    if (res) {
        size_t room = strlen(res);
        if (len && *len > 0 && (size_t)*len - 1 < room) room = (size_t)*len - 1;
        char buf[1024];
        snprintf(buf, sizeof buf, "[%03d] %s", code, text);
        size_t n = strlen(buf) < room ? strlen(buf) : room;
        memcpy(res, buf, n);
        memset(res + n, ' ', room - n);
    }
    return code;
}

/* the text between the n-th pair of single quotes (n from 0) */
static int quoted(const char *cmd, int n, char *out, size_t size)
{
    const char *p = cmd;
    for (int i = 0; i <= n; i++) {
        const char *a = strchr(p, '\''), *b = a ? strchr(a + 1, '\'') : NULL;
        if (!b) return 0;
        if (i == n) {
            size_t k = (size_t)(b - a - 1) < size - 1 ? (size_t)(b - a - 1) : size - 1;
            memcpy(out, a + 1, k);
            out[k] = 0;
            return 1;
        }
        p = b + 1;
    }
    return 0;
}

static int isdir(const char *p) { struct stat st; return stat(p, &st) == 0 && S_ISDIR(st.st_mode); }

static int copy_file(const char *from, const char *to)
{
    FILE *in = fopen(from, "rb");
    if (!in) return 0;
    FILE *out = fopen(to, "wb");
    if (!out) { fclose(in); return 0; }
    char buf[65536];
    size_t n;
    while ((n = fread(buf, 1, sizeof buf, in)) > 0) fwrite(buf, 1, n, out);
    fclose(in);
    fclose(out);
    struct stat st;
    if (stat(from, &st) == 0) {
        struct utimbuf t = { st.st_atime, st.st_mtime };
        utime(to, &t);
    }
    return 1;
}

static void join(char *out, size_t size, const char *dir, const char *name)
{
    snprintf(out, size, "%s%s%s", dir, (*dir && dir[strlen(dir) - 1] != '/') ? "/" : "", name);
}

static const char *word_after(const char *cmd, const char *skipflag)
{
    const char *p = strchr(cmd, ' ');
    while (p && *p == ' ') p++;
    if (p && skipflag && strncmp(p, skipflag, strlen(skipflag)) == 0) {
        p += strlen(skipflag);
        while (*p == ' ') p++;
    }
    return p && *p ? p : NULL;
}

int64_t PyroBatch(const char *lpApp, const char *lpBuffer, char **lpResult, int64_t *lngLength)
{
    char cmd[4096], arg[4096], path[8192], dest[8192], msg[600];
    (void)lpApp;
    snprintf(cmd, sizeof cmd, "%s", lpBuffer ? lpBuffer : "");
    for (char *e = cmd + strlen(cmd); e > cmd && (e[-1] == ' ' || e[-1] == '\r' || e[-1] == '\n'); ) *--e = 0;

    if (strcasecmp(cmd, "START") == 0) {
        started = 1; connected = 0;
        strcpy(local_dir, "."); remote_dir[0] = 0;
        return reply(lpResult, lngLength, 200, "PyroBatch ready");
    }
    if (!started) return reply(lpResult, lngLength, 503, "No session: START first");
    if (strcasecmp(cmd, "TERM") == 0) {
        started = connected = 0;
        return reply(lpResult, lngLength, 221, "Session closed");
    }
    if (strncasecmp(cmd, "Connect", 7) == 0) {
        char conn[512], user[512];
        if (!quoted(cmd, 0, conn, sizeof conn) || !quoted(cmd, 1, user, sizeof user) || !*conn)
            return reply(lpResult, lngLength, 501, "Connect -P 'connection','user','password'");
        const char *o = getenv("ET_OFFICE");
        if (o && *o) snprintf(office, sizeof office, "%s", o);
        else snprintf(office, sizeof office, "%s/office", getenv("HOME") ? getenv("HOME") : ".");
        if (!isdir(office)) {
            snprintf(msg, sizeof msg, "Cannot reach %s: no office folder %s", conn, office);
            return reply(lpResult, lngLength, 421, msg);
        }
        connected = 1; remote_dir[0] = 0;
        snprintf(msg, sizeof msg, "Connected to %s as %s", conn, user);
        return reply(lpResult, lngLength, 230, msg);
    }
    if (strncasecmp(cmd, "LocalChDir", 10) == 0) {
        if (!quoted(cmd, 0, arg, sizeof arg) || !isdir(arg))
            return reply(lpResult, lngLength, 550, "No such local directory");
        snprintf(local_dir, sizeof local_dir, "%s", arg);
        return reply(lpResult, lngLength, 250, "Local directory changed");
    }
    if (!connected) return reply(lpResult, lngLength, 530, "Not connected");
    if (strncasecmp(cmd, "RemoteChDir", 11) == 0) {
        char new_dir[4096];
        if (!quoted(cmd, 0, arg, sizeof arg)) return reply(lpResult, lngLength, 501, "RemoteChDir('directory')");
        for (char *c = arg; *c; c++) if (*c == '\\') *c = '/';
        if (arg[0] == '/') snprintf(new_dir, sizeof new_dir, "%s", arg + 1);
        else join(new_dir, sizeof new_dir, remote_dir, arg);
        join(path, sizeof path, office, new_dir);
        if (!isdir(path)) return reply(lpResult, lngLength, 550, "No such remote directory");
        snprintf(remote_dir, sizeof remote_dir, "%s", new_dir);
        return reply(lpResult, lngLength, 250, "Remote directory changed");
    }
    char rdir[8192];
    join(rdir, sizeof rdir, office, remote_dir);
    if (strncasecmp(cmd, "Put ", 4) == 0) {
        const char *pat = word_after(cmd, NULL);
        DIR *d = pat ? opendir(local_dir) : NULL;
        int n = 0;
        if (!d) return reply(lpResult, lngLength, 550, "Local directory unreadable");
        struct dirent *e;
        while ((e = readdir(d))) {
            struct stat st;
            join(path, sizeof path, local_dir, e->d_name);
            if (stat(path, &st) || !S_ISREG(st.st_mode) || fnmatch(pat, e->d_name, FNM_CASEFOLD)) continue;
            join(dest, sizeof dest, rdir, e->d_name);
            if (!copy_file(path, dest)) { closedir(d); return reply(lpResult, lngLength, 451, "Write failed at the office"); }
            n++;
        }
        closedir(d);
        if (!n) return reply(lpResult, lngLength, 550, "No local files match");
        snprintf(msg, sizeof msg, "%d file(s) sent", n);
        return reply(lpResult, lngLength, 226, msg);
    }
    int sync = strncasecmp(cmd, "GetSync ", 8) == 0;
    if (sync || strncasecmp(cmd, "Get ", 4) == 0) {
        const char *name = word_after(cmd, sync ? "-nm" : NULL);
        struct stat rs, ls;
        if (!name) return reply(lpResult, lngLength, 501, "Get file");
        join(path, sizeof path, rdir, name);
        join(dest, sizeof dest, local_dir, name);
        if (stat(path, &rs) || !S_ISREG(rs.st_mode)) return reply(lpResult, lngLength, 550, "No such file at the office");
        if (sync && stat(dest, &ls) == 0 && ls.st_mtime >= rs.st_mtime)
            return reply(lpResult, lngLength, 226, "Local file is up to date");
        if (!copy_file(path, dest)) return reply(lpResult, lngLength, 451, "Local write failed");
        return reply(lpResult, lngLength, 226, "File received");
    }
    return reply(lpResult, lngLength, 500, "Unknown command");
}

/*
 * Stand-in for the Windows print spooler (winspool.drv) under RenroRia.clsRawPrint: only the
 * functions it calls. Every printer name is a folder under one spool root, $SPOOL_ROOT or ~/spool
 * when that is unset (the folder DevExpress's Print writes to as well); each document started on
 * a printer (StartDocPrinterA .. EndDocPrinter) becomes one file in its folder holding exactly the
 * bytes written to it, named <date-time>-<pid>-<job>-<document name>.prn. Characters a file name
 * can't hold ('\', '/') become '_'; an empty name is the printer "default".
 *
 * Built into libwinspool.drv.so by winspool.targets, which Mono loads for
 * DllImport("winspool.drv").
 */
#include <errno.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <sys/time.h>
#include <time.h>
#include <unistd.h>

#define EXPORT __attribute__((visibility("default")))

typedef struct {
    char *pDocName;
    char *pOutputFile;
    char *pDatatype;
} DOC_INFO_1A;

typedef struct {
    char dir[8192];
    FILE *doc;
} printer;

static int jobs;

/* mkdir -p */
static int make_dirs(const char *path)
{
    char tmp[4096];
    size_t len = strlen(path);
    if (len >= sizeof tmp) return -1;
    memcpy(tmp, path, len + 1);
    for (char *p = tmp + 1; *p; p++) {
        if (*p != '/') continue;
        *p = 0;
        if (mkdir(tmp, 0777) != 0 && errno != EEXIST) return -1;
        *p = '/';
    }
    return mkdir(tmp, 0777) != 0 && errno != EEXIST ? -1 : 0;
}

static void safe_name(const char *in, char *out, size_t size)
{
    size_t n = 0;
    for (; in && *in && n + 1 < size; in++)
        out[n++] = (*in == '/' || *in == '\\') ? '_' : *in;
    out[n] = 0;
    /* trim '_' and ' ' at both ends */
    size_t start = 0;
    while (out[start] == '_' || out[start] == ' ') start++;
    while (n > start && (out[n - 1] == '_' || out[n - 1] == ' ')) out[--n] = 0;
    memmove(out, out + start, n - start + 1);
    if (!out[0]) snprintf(out, size, "default");
}

EXPORT int OpenPrinterA(const char *name, void **handle, void *defaults)
{
    (void)defaults;
    const char *root = getenv("SPOOL_ROOT");
    char rootbuf[4096], safe[1024];
    if (!root || !*root) {
        const char *home = getenv("HOME");
        snprintf(rootbuf, sizeof rootbuf, "%s/spool", home ? home : ".");
        root = rootbuf;
    }
    safe_name(name, safe, sizeof safe);
    printer *p = calloc(1, sizeof *p);
    if (!p) return 0;
    snprintf(p->dir, sizeof p->dir, "%s/%s", root, safe);
    if (make_dirs(p->dir) != 0) { free(p); return 0; }
    *handle = p;
    return 1;
}

EXPORT int ClosePrinter(void *handle)
{
    printer *p = handle;
    if (!p) return 0;
    if (p->doc) fclose(p->doc);
    free(p);
    return 1;
}

/* Returns the job number, 0 when the document can't be started. */
EXPORT int StartDocPrinterA(void *handle, int level, DOC_INFO_1A *info)
{
    printer *p = handle;
    char doc[256], path[16384], stamp[32];
    struct timeval tv;
    if (!p || level != 1 || p->doc) return 0;
    safe_name(info && info->pDocName ? info->pDocName : "", doc, sizeof doc);
    gettimeofday(&tv, NULL);
    strftime(stamp, sizeof stamp, "%Y%m%d-%H%M%S", localtime(&tv.tv_sec));
    int job = __sync_add_and_fetch(&jobs, 1);
    snprintf(path, sizeof path, "%s/%s-%03ld-%d-%d-%s.prn", p->dir, stamp, (long)(tv.tv_usec / 1000), (int)getpid(), job, doc);
    p->doc = fopen(path, "wb");
    return p->doc ? job : 0;
}

EXPORT int StartPagePrinter(void *handle) { return handle && ((printer *)handle)->doc; }
EXPORT int EndPagePrinter(void *handle) { return handle && ((printer *)handle)->doc; }

EXPORT int WritePrinter(void *handle, const void *bytes, int count, int *written)
{
    printer *p = handle;
    *written = 0;
    if (!p || !p->doc || count < 0) return 0;
    *written = (int)fwrite(bytes, 1, (size_t)count, p->doc);
    return *written == count;
}

EXPORT int EndDocPrinter(void *handle)
{
    printer *p = handle;
    if (!p || !p->doc) return 0;
    int ok = fclose(p->doc) == 0;
    p->doc = NULL;
    return ok;
}

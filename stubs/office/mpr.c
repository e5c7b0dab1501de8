/* Stands in for the Windows network-drive calls of mpr.dll that TransmitToOffice uses
 * (WNetAddConnection2A, WNetCancelConnection2A). A "drive" is a symbolic link named as the drive
 * (e.g. "Z:") in the current directory, pointing at the share's folder inside the local folder
 * that plays the office: $ET_OFFICE (default ~/office) / <remote name with \ as />, e.g.
 * "\\127.0.0.1\driver01" -> ~/office/127.0.0.1/driver01. Error codes are the Windows ones. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <stdint.h>
#include <unistd.h>
#include <sys/stat.h>

typedef struct {
    uint32_t dwScope, dwType, dwDisplayType, dwUsage;
    char *lpLocalName, *lpRemoteName, *lpComment, *lpProvider;
} NETRESOURCEA;

uint32_t WNetAddConnection2A(NETRESOURCEA *nr, const char *password, const char *user, uint32_t flags)
{
    char remote[4096], target[8192];
    struct stat st;
    (void)password; (void)user; (void)flags;
    if (!nr || !nr->lpLocalName || !*nr->lpLocalName) return 1200;      /* ERROR_BAD_DEVICE */
    if (!nr->lpRemoteName || !*nr->lpRemoteName) return 67;              /* ERROR_BAD_NET_NAME */
    if (lstat(nr->lpLocalName, &st) == 0) return 85;                     /* ERROR_ALREADY_ASSIGNED */
    snprintf(remote, sizeof remote, "%s", nr->lpRemoteName);
    for (char *c = remote; *c; c++) if (*c == '\\') *c = '/';
    const char *r = remote;
    while (*r == '/') r++;
    const char *o = getenv("ET_OFFICE");
    if (o && *o) snprintf(target, sizeof target, "%s/%s", o, r);
    else snprintf(target, sizeof target, "%s/office/%s", getenv("HOME") ? getenv("HOME") : ".", r);
    if (stat(target, &st) || !S_ISDIR(st.st_mode)) return 67;            /* ERROR_BAD_NET_NAME */
    if (symlink(target, nr->lpLocalName)) return 1208;                   /* ERROR_EXTENDED_ERROR */
    return 0;
}

uint32_t WNetCancelConnection2A(const char *name, uint32_t flags, int32_t force)
{
    struct stat st;
    (void)flags; (void)force;
    if (!name || lstat(name, &st) || !S_ISLNK(st.st_mode)) return 2250; /* ERROR_NOT_CONNECTED */
    return unlink(name) ? 2404 : 0;                                      /* ERROR_DEVICE_IN_USE */
}

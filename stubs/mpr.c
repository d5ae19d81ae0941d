/* Stand-in for Windows' mpr.dll, which this host lacks: the two calls DriveSight makes to map a
 * network share to a drive letter and release it (ANSI entry points, NETRESOURCEA layout).
 * A share \\server\share\rest is the folder server/share/rest under the folder that the
 * environment variable DRIVESIGHT_SHARES names. Mapping it to a local name such as "D:" makes
 * "D:" a link to that folder in the working directory; cancelling removes the link.
 * Build: gcc -shared -fPIC -o libmpr.so mpr.c */
#include <limits.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <unistd.h>

#define ERROR_BAD_NET_NAME 67
#define ERROR_ALREADY_ASSIGNED 85
#define ERROR_NOT_CONNECTED 2250

typedef struct {
    int dwScope, dwType, dwDisplayType, dwUsage;
    const char *lpLocalName, *lpRemoteName, *lpComment, *lpProvider;
} NETRESOURCEA;

int WNetAddConnection2A(NETRESOURCEA *resource, const char *password, const char *user, int flags)
{
    const char *root = getenv("DRIVESIGHT_SHARES");
    char folder[PATH_MAX];
    struct stat info;

    if (!root || !resource->lpRemoteName || strncmp(resource->lpRemoteName, "\\\\", 2) != 0)
        return ERROR_BAD_NET_NAME;
    snprintf(folder, sizeof folder, "%s/%s", root, resource->lpRemoteName + 2);
    for (char *c = folder; *c; c++)
        if (*c == '\\')
            *c = '/';
    if (stat(folder, &info) != 0 || !S_ISDIR(info.st_mode))
        return ERROR_BAD_NET_NAME;
    if (lstat(resource->lpLocalName, &info) == 0 || symlink(folder, resource->lpLocalName) != 0)
        return ERROR_ALREADY_ASSIGNED;
    return 0;
}

int WNetCancelConnection2A(const char *name, int flags, int force)
{
    struct stat info;

    if (lstat(name, &info) != 0 || !S_ISLNK(info.st_mode) || unlink(name) != 0)
        return ERROR_NOT_CONNECTED;
    return 0;
}

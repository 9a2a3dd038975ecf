/* Stand-in for Windows' winmm.dll, which this machine lacks: Mono loads it as libwinmm.so.
 * It plays no sound. mciSendStringA writes each command to standard error on one line; an
 * "open" checks that the named file exists, reading backslashes as slashes, and fails with
 * MCI's file-not-found error when it does not. Every other command succeeds.
 * Build: gcc -shared -fPIC -o stubs/libwinmm.so stubs/winmm.c */
#include <stdio.h>
#include <string.h>
#include <strings.h>
#include <unistd.h>

#define MCIERR_FILE_NOT_FOUND 275

unsigned int mciSendStringA(const char *command, char *returnString, unsigned int returnLength, int callback)
{
    char path[4096];
    size_t n = 0;
    char end;
    const char *p = command;

    fprintf(stderr, "winmm: %s\n", command);
    if (strncasecmp(p, "open ", 5) != 0)
        return 0;
    for (p += 5; *p == ' '; p++)
        ;
    end = *p == '"' ? *p++ : ' ';
    for (; *p && *p != end && n < sizeof path - 1; p++)
        path[n++] = *p == '\\' ? '/' : *p;
    path[n] = '\0';
    return access(path, F_OK) == 0 ? 0 : MCIERR_FILE_NOT_FOUND;
}

/* Stand-in for the two calls part 032 makes to the Windows kernel32.dll: GetTickCount, the
   milliseconds since a fixed start, and GetModuleFileName, the running program's path in Windows
   form (backslashes). The program is the first argument of the process that ends in ".exe". */
#include <limits.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <time.h>

uint32_t GetTickCount(void)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    return (uint32_t)(now.tv_sec * 1000 + now.tv_nsec / 1000000);
}

uint32_t GetModuleFileName(void *module, char *name, int size)
{
    char args[8192], path[PATH_MAX];
    size_t length, n = 0;
    FILE *cmdline;
    if (module != NULL || size < 1 || (cmdline = fopen("/proc/self/cmdline", "rb")) == NULL)
        return 0;
    length = fread(args, 1, sizeof args - 1, cmdline);
    fclose(cmdline);
    args[length] = '\0';
    for (char *arg = args; arg < args + length; arg += strlen(arg) + 1) {
        size_t end = strlen(arg);
        if (end > 4 && strcasecmp(arg + end - 4, ".exe") == 0 && realpath(arg, path) != NULL) {
            for (; path[n] != '\0' && n < (size_t)size - 1; n++)
                name[n] = path[n] == '/' ? '\\' : path[n];
            break;
        }
    }
    name[n] = '\0';
    return (uint32_t)n;
}

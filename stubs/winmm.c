/* Stand-in for Windows' winmm.dll, built as libwinmm.so for Mono. There is no sound device here:
   PlaySound reports on one line what it would start or stop, to the file named by WINMM_LOG or to stderr. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define SND_LOOP 0x8
#define SND_PURGE 0x40
#define SND_FILENAME 0x20000

static char looping[4096];

static void report(const char *what, const char *path)
{
    const char *log = getenv("WINMM_LOG");
    FILE *out = log ? fopen(log, "a") : stderr;
    if (!out)
        return;
    fprintf(out, "%s%s%s\n", what, path[0] ? " " : "", path);
    if (out != stderr)
        fclose(out);
}

int PlaySound(const char *name, int hmod, int flags)
{
    char path[sizeof looping];
    size_t n = 0;
    (void)hmod;
    if (looping[0])
        report("stopped", looping);
    else if (flags & SND_PURGE)
        report("nothing playing", "");
    looping[0] = '\0';
    if ((flags & SND_PURGE) || !(flags & SND_FILENAME))
        return 1;
    for (; *name && n < sizeof path - 1; name++) {
        char c = *name == '\\' ? '/' : *name;
        if (c != '/' || n == 0 || path[n - 1] != '/')
            path[n++] = c;
    }
    path[n] = '\0';
    if (flags & SND_LOOP) {
        strcpy(looping, path);
        report("looping", path);
    } else {
        report("once", path);
    }
    return 1;
}

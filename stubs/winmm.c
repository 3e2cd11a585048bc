/* Stand-in for winmm.dll, the Windows sound device library, which Mono cannot load off
 * Windows. It plays nothing: a sound device is not rebuilt here. Only PlaySound, the one
 * function that Form1.SoundClass declares, is given. It reads the name as Windows would,
 * with "\" as a separator, names on stderr the file it would play and whether that file is
 * there, and returns 1 when it is there, else 0. Built as libwinmm.so beside Dyspektor.exe. */
#include <stdio.h>
#include <string.h>
#include <unistd.h>

int PlaySound(const char *name, int hmod, int flags)
{
    char path[4096];
    size_t i;
    int found;

    (void)hmod;
    (void)flags;
    snprintf(path, sizeof path, "%s", name);
    for (i = 0; path[i] != '\0'; i++) {
        if (path[i] == '\\') {
            path[i] = '/';
        }
    }
    found = access(path, R_OK) == 0;
    fprintf(stderr, "winmm stand-in: PlaySound %s (%s)\n", path, found ? "found" : "missing");
    return found;
}

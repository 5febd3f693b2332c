/*
 * winmm.c - a plain stand-in for winmm.dll's PlaySound on Linux under Mono.
 *
 * On Windows, PlaySound (winmm.dll) plays a .wav file on the sound device.
 * This stub plays nothing: it takes the file name as Windows would
 * (backslashes are path separators and are turned into '/'), checks that the
 * file exists and is a RIFF/WAVE file ("RIFF" at offset 0, "WAVE" at offset 8),
 * and if so writes one line "PlaySound: <converted path>" to standard error
 * (flushed) and returns 1 (TRUE). A NULL name, a missing file or a file that
 * is not RIFF/WAVE returns 0 (FALSE) and prints nothing. hmod and flags are
 * ignored (so SND_MEMORY / SND_ALIAS are not supported: those calls return 0
 * unless the bytes happen to name a WAVE file).
 *
 * Mono 6.8 on Linux treats "Declare Auto" (CharSet.Auto) as Ansi: a String
 * arrives as a NUL-terminated UTF-8 char*, and the entry point is looked up
 * as "PlaySound", then "PlaySoundA" (never "PlaySoundW"). Both are exported.
 * The Byte() overload passes the array's bytes as they are; a NUL-terminated
 * UTF-8 file name in it is treated like the String form.
 *
 * Mono finds this library for Lib "winmm.dll" when libwinmm.so lies in the
 * folder of the .exe; no .config <dllmap> is needed.
 *
 * Build: gcc -shared -fPIC -O2 -Wall -o libwinmm.so winmm.c   (or: make)
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

static int play_utf8(const char *name)
{
    char *path;
    size_t i, n;
    FILE *f;
    unsigned char hdr[12];
    int ok;

    if (name == NULL || name[0] == '\0')
        return 0;
    n = strlen(name);
    path = malloc(n + 1);
    if (path == NULL)
        return 0;
    for (i = 0; i <= n; i++)
        path[i] = (name[i] == '\\') ? '/' : name[i];

    f = fopen(path, "rb");
    ok = f != NULL && fread(hdr, 1, sizeof hdr, f) == sizeof hdr
         && memcmp(hdr, "RIFF", 4) == 0 && memcmp(hdr + 8, "WAVE", 4) == 0;
    if (f != NULL)
        fclose(f);
    if (ok) {
        fprintf(stderr, "PlaySound: %s\n", path);
        fflush(stderr);
    }
    free(path);
    return ok ? 1 : 0;
}

int PlaySound(const char *name, int hmod, int flags)
{
    (void)hmod; (void)flags;
    return play_utf8(name);
}

int PlaySoundA(const char *name, int hmod, int flags)
{
    (void)hmod; (void)flags;
    return play_utf8(name);
}

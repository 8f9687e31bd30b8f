/* Stand-in for winmm.dll's PlaySound, a sound device this machine doesn't have. Built by gcc into
   libwinmm.so beside the program. It checks that the named file is a WAVE file and reports on
   standard output what it would play; it returns nonzero when the file would play. */
#include <stdio.h>
#include <string.h>

int PlaySound(const char *name, int hmod, int flags)
{
    char path[4096], *c;
    unsigned char head[36];
    FILE *f;
    int ok = 0;
    (void)hmod;
    if (name == NULL) return 0;
    strncpy(path, name, sizeof path - 1);
    path[sizeof path - 1] = 0;
    for (c = path; *c; c++) if (*c == '\\') *c = '/';
    f = fopen(path, "rb");
    if (f != NULL) {
        ok = fread(head, 1, sizeof head, f) == sizeof head && memcmp(head, "RIFF", 4) == 0 && memcmp(head + 8, "WAVE", 4) == 0;
        fclose(f);
    }
    if (ok)
        printf("PlaySound: %s (%u Hz, %u channel(s)), flags %d\n", path,
               head[24] | head[25] << 8 | head[26] << 16 | (unsigned)head[27] << 24, head[22] | head[23] << 8, flags);
    else
        printf("PlaySound: %s is not a sound file\n", path);
    fflush(stdout);
    return ok;
}

/* Stand-in for Windows' winmm.dll, which can't be had here: only sndPlaySoundA, the call the Sky
 * Divers game declares. There is no sound device, so "playing" checks that the file is a readable
 * RIFF WAVE sound and answers as winmm does: TRUE (1) when it could be played, FALSE (0) when not.
 * A null name stops any sound, which always succeeds. Names are Windows paths, so '\' is read as '/'.
 * Built by src/TypingTutor.vbproj with gcc into libwinmm.so, which the dllmap in src/App.config
 * names for winmm.dll. */
#include <stdio.h>
#include <string.h>

int sndPlaySoundA(const char *name, unsigned int flags)
{
    char path[4096], head[12];
    FILE *f;
    size_t i;
    int ok;

    (void)flags;
    if (name == NULL)
        return 1;
    for (i = 0; name[i] != '\0' && i < sizeof path - 1; i++)
        path[i] = name[i] == '\\' ? '/' : name[i];
    path[i] = '\0';
    f = fopen(path, "rb");
    if (f == NULL)
        return 0;
    ok = fread(head, 1, 12, f) == 12 && memcmp(head, "RIFF", 4) == 0 && memcmp(head + 8, "WAVE", 4) == 0;
    fclose(f);
    return ok;
}

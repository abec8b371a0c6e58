/* Stand-in for Windows' sound library winmm.dll, a device that can't be had here.
   Mono loads it as libwinmm.so for the program's Declare of PlaySoundA. It plays
   nothing: each call writes one line to standard error naming the sound, or that
   the sound is stopped, with the flags, and returns nonzero as a played sound does. */
#include <stdio.h>

int PlaySoundA(const char *name, int module, int flags)
{
    (void)module;
    if (name == NULL)
        fprintf(stderr, "PlaySound: sound stopped (flags 0x%X)\n", (unsigned)flags);
    else
        fprintf(stderr, "PlaySound: %s (flags 0x%X)\n", name, (unsigned)flags);
    return 1;
}

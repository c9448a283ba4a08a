/* Stand-in for the Windows library winmm.dll, which these machines lack; the sound device is not
   rebuilt. Mono finds the program's Declare of "winmm.dll" as this libwinmm.so beside it.
   PlaySoundA plays nothing: it names on standard error the sound asked for, or a stop when the
   name is null, and answers success. */
#include <stdio.h>

int PlaySoundA(const char *name, int module, int flags)
{
    if (name == NULL)
        fprintf(stderr, "winmm stand-in: PlaySound stop (flags %#x)\n", flags);
    else
        fprintf(stderr, "winmm stand-in: PlaySound %s (flags %#x)\n", name, flags);
    return 1;
}

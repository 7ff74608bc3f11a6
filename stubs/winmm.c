/* Stand-in for Windows' winmm.dll (the sound device): each request is written to stderr and
   reported as done. The parameters keep Windows' types: UINT, and a window handle for the
   callback. */
#include <stdio.h>

int sndPlaySoundA(const char *sound, unsigned int flags)
{
    fprintf(stderr, "winmm: sndPlaySoundA %s %u\n", sound, flags);
    return 1;
}

unsigned int mciSendStringA(const char *command, char *returnString, unsigned int returnLength, void *callback)
{
    fprintf(stderr, "winmm: mciSendStringA %s\n", command);
    return 0;
}

/* Stand-in for Windows' winmm.dll (the sound device): each request is written to stderr and
   reported as done. Visual Basic's Long is 64-bit, hence long long. */
#include <stdio.h>

long long sndPlaySoundA(const char *sound, long long flags)
{
    fprintf(stderr, "winmm: sndPlaySoundA %s %lld\n", sound, flags);
    return 1;
}

long long mciSendStringA(const char *command, char *returnString, long long returnLength, long long callback)
{
    fprintf(stderr, "winmm: mciSendStringA %s\n", command);
    return 0;
}

/* Stand-in for winmm.dll's mciSendStringA, the Windows MCI sound device that strike plays its
   tracks and effects through. It plays nothing: it prints each MCI command on a line of its own
   and answers 0 (success). Built with gcc into libwinmm.so, which Mono loads for "winmm.dll". */
#include <stdio.h>

int mciSendStringA(const char *command, char *returnString, int returnLength, int callback)
{
    printf("%s\n", command);
    fflush(stdout);
    return 0;
}

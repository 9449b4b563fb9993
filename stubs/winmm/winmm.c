/*
 * Stand-in for the media control interface of winmm.dll (mciSendStringA), which a machine
 * without Windows does not have. Mono loads it as libwinmm.so, beside the program, for the
 * program's Declare of "winmm.dll". It plays nothing: it writes each command string it gets to
 * standard error, so a run shows what the program asked the device to do, and answers 0, the
 * code for success.
 */
#include <stdio.h>

int mciSendStringA(const char *command, char *returnString, int returnLength, int callback)
{
    fprintf(stderr, "mciSendString: %s\n", command);
    return 0;
}

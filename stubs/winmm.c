/* Stand-in for winmm.dll, the Windows sound device: Mono loads libwinmm.so from the program's
 * folder in its place. mciSendStringA records each MCI command in $STUB_MCI (default
 * /tmp/stub-mci.log) and answers 0, success. */
#include <stdio.h>
#include <stdlib.h>

int mciSendStringA(const char *command, char *reply, int length, int callback)
{
    const char *log = getenv("STUB_MCI");
    FILE *f = fopen(log ? log : "/tmp/stub-mci.log", "a");
    if (f) {
        fprintf(f, "%s\n", command);
        fclose(f);
    }
    return 0;
}

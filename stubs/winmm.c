/* Stand-in for winmm.dll (Windows), for the music preview of Sony_Multimedia_Ongaku.
   No sound device is driven. mciSendString answers as MCI does: "open "FILE" alias A" fails
   with MCIERR_FILE_NOT_FOUND (275) when FILE does not exist, every other command succeeds (0).
   Each command is reported in the file HTMLTAG_STUB_LOG names, if set. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

static int answer(const char *command)
{
    char path[4096];
    const char *start, *end;
    if (strncmp(command, "open \"", 6) != 0)
        return 0;
    start = command + 6;
    end = strchr(start, '"');
    if (end == NULL || end - start >= (int)sizeof(path))
        return 275;
    memcpy(path, start, end - start);
    path[end - start] = '\0';
    return access(path, R_OK) == 0 ? 0 : 275;
}

int mciSendString(const char *command, char *buffer, int size, void *callback)
{
    int result = answer(command);
    const char *log = getenv("HTMLTAG_STUB_LOG");
    FILE *f = log ? fopen(log, "a") : NULL;
    if (f) {
        fprintf(f, "winmm stand-in: %s -> %d\n", command, result);
        fclose(f);
    }
    return result;
}

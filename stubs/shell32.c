/* Stand-in for shell32.dll (Windows), for Optio's administrator check on the 痕跡削除 tab.
   IsUserAnAdmin answers whether the process runs with administrator rights: here, as root.
   Each call is reported in the file HTMLTAG_STUB_LOG names, if set. */
#include <stdio.h>
#include <stdlib.h>
#include <unistd.h>

int IsUserAnAdmin(void)
{
    int admin = geteuid() == 0;
    const char *log = getenv("HTMLTAG_STUB_LOG");
    FILE *f = log ? fopen(log, "a") : NULL;
    if (f) {
        fprintf(f, "shell32 stand-in: IsUserAnAdmin %d\n", admin);
        fclose(f);
    }
    return admin;
}

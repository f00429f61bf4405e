/* Stand-in for shell32.dll (Windows), for Optio's administrator check on the 痕跡削除 tab.
   IsUserAnAdmin answers whether the process runs with administrator rights: here, as root. */
#include <unistd.h>

int IsUserAnAdmin(void)
{
    return geteuid() == 0;
}

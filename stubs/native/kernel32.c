/* Stand-in for the Windows kernel32.dll function GetShortPathNameA, which FileUtils calls to find
 * the folder of the WSQ decoder IWSQ.EXE. Linux paths have no short 8.3 form, so the short path is
 * the long path itself. Mapped from "kernel32" by <dllmap> in BriviRio.exe.config. */
#include <string.h>

unsigned int GetShortPathNameA(const char *lpszLongPath, char *lpszShortPath, unsigned int cchBuffer)
{
    size_t len;
    if (lpszLongPath == 0)
        return 0;
    len = strlen(lpszLongPath);
    /* Too small a buffer: nothing is written and the size needed, with its terminator, is returned. */
    if (lpszShortPath == 0 || cchBuffer <= len)
        return (unsigned int)(len + 1);
    memcpy(lpszShortPath, lpszLongPath, len + 1);
    return (unsigned int)len;
}

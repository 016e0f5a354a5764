/*
 * Stand-in for the Windows shell32.dll function SHGetFileInfo, as far as MainForm uses it: the
 * type name of a file (SHGFI_TYPENAME). Built to libshell32.so beside the exe and reached through
 * the <dllmap> of shell32.dll in app.config.
 *
 * MainForm declares it "Declare Auto". Under Mono on Linux that probes "SHGetFileInfo", then
 * "SHGetFileInfoA", and passes strings as UTF-8, so the ANSI entry point is exported here.
 * The type name is what Windows gives a file type it has no registered name for: the
 * extension in capitals followed by " File" ("report.pdf" -> "PDF File"), or "File" when
 * there is no extension.
 * The SHFILEINFO the caller passes is written according to its marshaled size cbFileInfo:
 * 8-bit characters (ANSI layout) or, when it is large enough for them, UTF-16 (Unicode layout).
 */
#include <stdint.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>

#define SHGFI_TYPENAME          0x400
#define SHGFI_USEFILEATTRIBUTES 0x10
#define MAX_PATH 260
#define TYPENAME_LEN 80

intptr_t SHGetFileInfoA(const char *pszPath, int dwFileAttributes, void *psfi, int cbFileInfo, int uFlags)
{
    char name[TYPENAME_LEN * 4];
    char *path;
    const char *base, *dot;
    size_t i, n;
    int wide;
    struct stat st;
    unsigned char *out;

    if (pszPath == NULL || psfi == NULL || !(uFlags & SHGFI_TYPENAME))
        return 0;

    /* Without SHGFI_USEFILEATTRIBUTES the file must exist. Windows paths use backslashes. */
    if (!(uFlags & SHGFI_USEFILEATTRIBUTES)) {
        path = strdup(pszPath);
        for (i = 0; path[i]; i++)
            if (path[i] == '\\') path[i] = '/';
        i = stat(path, &st);
        free(path);
        if (i != 0)
            return 0;
    }

    base = pszPath;
    for (i = 0; pszPath[i]; i++)
        if (pszPath[i] == '\\' || pszPath[i] == '/') base = pszPath + i + 1;
    dot = strrchr(base, '.');
    name[0] = '\0';
    if (dot != NULL && dot[1] != '\0') {
        n = strlen(dot + 1);
        if (n > TYPENAME_LEN - 6) n = TYPENAME_LEN - 6;
        for (i = 0; i < n; i++)
            name[i] = (dot[1 + i] >= 'a' && dot[1 + i] <= 'z') ? dot[1 + i] - 32 : dot[1 + i];
        name[n] = ' ';
        name[n + 1] = '\0';
    }
    strcat(name, "File");

    /* hIcon, iIcon, dwAttributes, szDisplayName[MAX_PATH], szTypeName[80] */
    wide = cbFileInfo >= (int)(sizeof(void *) + 8 + (MAX_PATH + TYPENAME_LEN) * 2);
    out = (unsigned char *)psfi + sizeof(void *) + 8 + MAX_PATH * (wide ? 2 : 1);
    if (!wide) {
        memcpy(out, name, strlen(name) + 1);
    } else {
        /* UTF-8 to UTF-16 (characters of the basic plane) */
        uint16_t *w = (uint16_t *)out;
        const unsigned char *s = (const unsigned char *)name;
        n = 0;
        while (*s && n < TYPENAME_LEN - 1) {
            if (*s < 0x80) { w[n++] = *s++; }
            else if ((*s & 0xE0) == 0xC0 && s[1]) { w[n++] = ((s[0] & 0x1F) << 6) | (s[1] & 0x3F); s += 2; }
            else if ((*s & 0xF0) == 0xE0 && s[1] && s[2]) { w[n++] = ((s[0] & 0x0F) << 12) | ((s[1] & 0x3F) << 6) | (s[2] & 0x3F); s += 3; }
            else { w[n++] = '?'; s++; while ((*s & 0xC0) == 0x80) s++; }
        }
        w[n] = 0;
    }
    return 1;
}

/* Stand-in for kernel32.dll's GetShortPathNameW, which these machines lack; Mono loads it for
   kernel32.dll through the dllmap in Security.exe.config. These file systems keep no short
   names, so the short path of an existing path is the path itself. Mono hands the path in as
   UTF-16 and the buffer as 8-bit characters, and reads the last error from errno. Like the real
   call it returns the path's length in UTF-16 units; the size it asks for when the buffer is too
   small counts the 8-bit characters. */
#include <errno.h>
#include <stdint.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>

int GetShortPathNameW(const uint16_t *longPath, char *shortPath, int bufferSize)
{
    size_t units = 0, length = 0, i;
    char *path;
    struct stat info;

    while (longPath[units])
        units++;
    path = malloc(units * 3 + 1);
    for (i = 0; i < units; i++) {
        uint32_t c = longPath[i];
        if (c >= 0xD800 && c < 0xDC00 && i + 1 < units && longPath[i + 1] >= 0xDC00 && longPath[i + 1] < 0xE000)
            c = 0x10000 + ((c - 0xD800) << 10) + (longPath[++i] - 0xDC00);
        if (c < 0x80) {
            path[length++] = (char)c;
        } else if (c < 0x800) {
            path[length++] = (char)(0xC0 | (c >> 6));
            path[length++] = (char)(0x80 | (c & 0x3F));
        } else if (c < 0x10000) {
            path[length++] = (char)(0xE0 | (c >> 12));
            path[length++] = (char)(0x80 | ((c >> 6) & 0x3F));
            path[length++] = (char)(0x80 | (c & 0x3F));
        } else {
            path[length++] = (char)(0xF0 | (c >> 18));
            path[length++] = (char)(0x80 | ((c >> 12) & 0x3F));
            path[length++] = (char)(0x80 | ((c >> 6) & 0x3F));
            path[length++] = (char)(0x80 | (c & 0x3F));
        }
    }
    path[length] = 0;
    if (stat(path, &info) != 0) {
        free(path);
        errno = 2; /* ERROR_FILE_NOT_FOUND */
        return 0;
    }
    if ((int)length + 1 > bufferSize) {
        free(path);
        return (int)length + 1;
    }
    memcpy(shortPath, path, length + 1);
    free(path);
    return (int)units;
}

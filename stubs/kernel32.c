/* Stand-in for the Windows kernel32 DLL: only GetLogicalDriveStringsA, which MelriTra calls.
 * Linux has no drive letters: each one-letter directory at the root (/A to /Z, or a link to a
 * folder) stands for a drive, written as "/E\" so that the program's joins are absolute paths. */
#include <string.h>
#include <sys/stat.h>

unsigned int GetLogicalDriveStringsA(unsigned int nBufferLength, char *lpBuffer)
{
    char drives[26 * 4 + 1];
    unsigned int length = 0;
    char letter;
    for (letter = 'A'; letter <= 'Z'; letter++) {
        char root[3] = {'/', letter, 0};
        struct stat st;
        if (stat(root, &st) == 0 && S_ISDIR(st.st_mode)) {
            drives[length++] = '/';
            drives[length++] = letter;
            drives[length++] = '\\';
            drives[length++] = 0;
        }
    }
    drives[length] = 0;
    if (nBufferLength < length + 1)
        return length + 1;
    memcpy(lpBuffer, drives, length + 1);
    return length;
}

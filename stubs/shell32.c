/* Stand-in for the Windows shell's shell32.dll, which is not to be had off Windows: ShellExecuteA only.
   It opens nothing; it prints the operation and the file it was asked to open, one line, and answers
   success (a value above 32). Built as libshell32.so beside pyBSHmFREE.exe, where Mono finds "shell32.dll". */
#include <stdio.h>

int ShellExecuteA(int hWnd, const char *lpOperation, const char *lpFile, const char *lpParameters,
                  const char *lpDirectory, int nShowCmd)
{
    printf("ShellExecute %s %s\n", lpOperation, lpFile);
    fflush(stdout);
    return 33;
}

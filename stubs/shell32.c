/* Stand-in for the Windows desktop shell (shell32.dll), built as stubs/libshell32.so for Mono.
   ShellExecuteA prints the operation and the file it was asked to open, and reports success. */
#include <stdio.h>

void *ShellExecuteA(void *hwnd, const char *operation, const char *file,
                    const char *parameters, const char *directory, int show)
{
    printf("%s %s\n", operation, file);
    fflush(stdout);
    return (void *)42;
}

/*
 * Stand-in for shell32.dll's ShellExecuteA: prints the operation and the file on standard output
 * and reports success (a value above 32). It opens nothing.
 */
#include <stdio.h>

unsigned int ShellExecuteA(int window, const char *operation, const char *file, const char *parameters,
                           const char *directory, int show)
{
    (void)window;
    (void)parameters;
    (void)directory;
    (void)show;
    printf("ShellExecuteA %s %s\n", operation ? operation : "", file ? file : "");
    fflush(stdout);
    return 33;
}

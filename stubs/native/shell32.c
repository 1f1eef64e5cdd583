/*
 * Stand-in for shell32.dll's ShellExecuteA: prints the operation and the file on standard output,
 * and appends the same line to the file that SHELL32_LOG names, if set. It opens nothing and
 * reports success (a value above 32).
 */
#include <stdio.h>
#include <stdlib.h>

unsigned int ShellExecuteA(int window, const char *operation, const char *file, const char *parameters,
                           const char *directory, int show)
{
    const char *log_name = getenv("SHELL32_LOG");
    FILE *log_file = log_name ? fopen(log_name, "a") : NULL;
    char line[4096];
    (void)window;
    (void)parameters;
    (void)directory;
    (void)show;
    snprintf(line, sizeof line, "ShellExecuteA %s %s\n", operation ? operation : "", file ? file : "");
    fputs(line, stdout);
    fflush(stdout);
    if (log_file) {
        fputs(line, log_file);
        fclose(log_file);
    }
    return 33;
}

/*
 * Stand-in for Windows' kernel32.dll, built as libkernel32.so for Mono: only AllocConsole, which
 * the program calls to open a console window for its Console output. Here the program's standard
 * output already is its console, so it says so there and succeeds.
 */
#include <stdio.h>

int AllocConsole(void)
{
    printf("console opened\n");
    fflush(stdout);
    return 1;
}

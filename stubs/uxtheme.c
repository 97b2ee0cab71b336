/*
 * Stand-in for Windows' uxtheme (libuxtheme.so, which Mono loads for `Declare ... Lib "uxtheme"`):
 * SetWindowTheme reports its call on standard error and answers S_OK. It themes nothing.
 */
#include <stdio.h>

int SetWindowTheme(void *window, const void *subAppName, const void *subIdList)
{
    fprintf(stderr, "uxtheme: SetWindowTheme(%p)\n", window);
    return 0;
}

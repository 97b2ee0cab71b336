/*
 * Stand-in for Windows' user32 (libuser32.so, which Mono loads for `Declare ... Lib "user32"`):
 * SendMessageW reports the message it is sent on standard error and answers as a window that
 * handled it does. It changes no volume.
 */
#include <stdio.h>

long SendMessageW(void *window, int message, void *wParam, void *lParam)
{
    fprintf(stderr, "user32: SendMessageW(%p, 0x%x, %p, 0x%lx)\n", window, message, wParam, (long)lParam);
    return 1;
}

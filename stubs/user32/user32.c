/* Stand-in for Windows' user32 SetCursorPos, which Linux lacks: moves the X pointer to the given
   screen coordinates on the default display. Built as libuser32.so beside BlockRunner.exe, where
   Mono's DllImport of "user32" finds it. */
#include <X11/Xlib.h>

int SetCursorPos(int x, int y)
{
    Display *display = XOpenDisplay(NULL);
    if (display == NULL)
        return 0;
    XWarpPointer(display, None, DefaultRootWindow(display), 0, 0, 0, 0, x, y);
    XCloseDisplay(display);
    return 1;
}

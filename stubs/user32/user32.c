/* Stand-in for Windows' user32: only mouse_event, which presses and releases the left button at
   the pointer through X11's XTest extension. Built into libuser32.so beside the executable, where
   Mono looks for it when the code names "user32". */
#include <X11/Xlib.h>
#include <X11/extensions/XTest.h>

#define MOUSEEVENTF_LEFTDOWN 0x0002
#define MOUSEEVENTF_LEFTUP 0x0004

void mouse_event(int flags, int dx, int dy, int data, int extra)
{
    static Display *display;

    if (!display && !(display = XOpenDisplay(NULL)))
        return;
    if (flags & MOUSEEVENTF_LEFTDOWN)
        XTestFakeButtonEvent(display, 1, True, CurrentTime);
    if (flags & MOUSEEVENTF_LEFTUP)
        XTestFakeButtonEvent(display, 1, False, CurrentTime);
    XFlush(display);
}

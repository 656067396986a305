/* Stand-in for the keybd_event of Windows' user32.dll, mapped to this library by a Mono dllmap:
   the key is sent to the X display named by DISPLAY through the XTest extension. */
#include <X11/Xlib.h>
#include <X11/keysym.h>
#include <X11/extensions/XTest.h>

#define VK_CONTROL 0x11
#define KEYEVENTF_EXTENDEDKEY 1
#define KEYEVENTF_KEYUP 2

void keybd_event(unsigned char vk, unsigned char scan, long flags, long extra)
{
    static Display *display;
    KeySym sym = vk;
    if (!display && !(display = XOpenDisplay(NULL)))
        return;
    if (vk == VK_CONTROL)
        sym = (flags & KEYEVENTF_EXTENDEDKEY) ? XK_Control_R : XK_Control_L;
    XTestFakeKeyEvent(display, XKeysymToKeycode(display, sym), !(flags & KEYEVENTF_KEYUP), CurrentTime);
    XFlush(display);
}

/*
 * Stand-in for the two functions of the Windows input API (user32.dll) that CMouseEvent imports:
 * SetCursorPos and mouse_event. Built as libuser32.so beside Mouse-Clicker.exe, where Mono finds
 * it for DllImport("user32.dll"). It drives the X display named by DISPLAY through the XTest
 * extension, so the cursor moves and the clicks land in real windows (under Xvfb, too).
 *
 * Build: gcc -shared -fPIC -o libuser32.so user32.c -lX11 -lXtst
 */
#include <X11/Xlib.h>
#include <X11/extensions/XTest.h>

#define MOUSEEVENTF_LEFTDOWN 0x0002
#define MOUSEEVENTF_LEFTUP   0x0004

static Display *display;

static Display *open_display(void)
{
    if (!display)
        display = XOpenDisplay(NULL);
    return display;
}

/* Puts the cursor on the screen point (X, Y). Returns nonzero on success, like Windows. */
int SetCursorPos(int X, int Y)
{
    Display *d = open_display();
    if (!d)
        return 0;
    XTestFakeMotionEvent(d, -1, X, Y, CurrentTime);
    XSync(d, False);
    return 1;
}

/* Presses and/or releases the left button where the cursor is; other flags are not used. */
void mouse_event(unsigned int dwFlags, unsigned int dx, unsigned int dy, unsigned int dwData, void *dwExtraInfo)
{
    Display *d = open_display();
    (void)dx; (void)dy; (void)dwData; (void)dwExtraInfo;
    if (!d)
        return;
    if (dwFlags & MOUSEEVENTF_LEFTDOWN)
        XTestFakeButtonEvent(d, Button1, True, CurrentTime);
    if (dwFlags & MOUSEEVENTF_LEFTUP)
        XTestFakeButtonEvent(d, Button1, False, CurrentTime);
    XSync(d, False);
}

/* Stand-in for the Windows DLLs user32 and gdi32, which this machine cannot have.
 * Only the calls the program makes, over X11 on the program's display (Xvfb here): the screen's
 * pixel colour with XGetImage, the mouse buttons and Ctrl with XQueryPointer, the pointer's moves
 * and clicks with XWarpPointer and XTest.
 * No hotkey message can be delivered here: RegisterHotKey answers success and nothing more. */
#include <X11/Xlib.h>
#include <X11/Xutil.h>
#include <X11/extensions/XTest.h>

static Display *dpy;

static int ignore_error(Display *d, XErrorEvent *e) { (void)d; (void)e; return 0; }

static Display *display(void)
{
    if (!dpy) {
        XSetErrorHandler(ignore_error);
        dpy = XOpenDisplay(NULL);
    }
    return dpy;
}

/* 0x8000 while the key is down, 0x8001 (-32767 as a short) on the first call that finds it down,
 * 0 when it is up. Keys: 1 left button, 2 right button, 4 middle button, 17 Ctrl. */
int GetAsyncKeyState(int vKey)
{
    static int was_down[256];
    Window root, child;
    int rx, ry, wx, wy, down, result;
    unsigned int mask, want;
    Display *d = display();

    if (!d || vKey < 0 || vKey > 255)
        return 0;
    switch (vKey) {
    case 1: want = Button1Mask; break;
    case 2: want = Button3Mask; break;
    case 4: want = Button2Mask; break;
    case 16: want = ShiftMask; break;
    case 17: want = ControlMask; break;
    default: return 0;
    }
    XQueryPointer(d, DefaultRootWindow(d), &root, &child, &rx, &ry, &wx, &wy, &mask);
    down = (mask & want) != 0;
    result = down ? (was_down[vKey] ? 0x8000 : 0x8001) : 0;
    was_down[vKey] = down;
    return (short)result;
}

int RegisterHotKey(void *hwnd, int id, int fsModifiers, int vk)
{
    (void)hwnd; (void)id; (void)fsModifiers; (void)vk;
    return 1;
}

int UnregisterHotKey(void *hwnd, int id)
{
    (void)hwnd; (void)id;
    return 1;
}

/* One device context: the whole screen. */
int GetDC(int hwnd)
{
    (void)hwnd;
    return display() ? 1 : 0;
}

int DeleteDC(int hdc)
{
    (void)hdc;
    return 1;
}

/* The colour at (x, y) on the screen as a COLORREF, 0x00BBGGRR; 0xFFFFFFFF off the screen. */
int GetPixel(int hdc, int x, int y)
{
    Display *d = display();
    XImage *img;
    unsigned long p;
    (void)hdc;

    if (!d || x < 0 || y < 0 || x >= DisplayWidth(d, DefaultScreen(d)) || y >= DisplayHeight(d, DefaultScreen(d)))
        return -1;
    img = XGetImage(d, DefaultRootWindow(d), x, y, 1, 1, AllPlanes, ZPixmap);
    if (!img)
        return -1;
    p = XGetPixel(img, 0, 0);
    XDestroyImage(img);
    return (int)(((p & 0xFF) << 16) | (p & 0xFF00) | ((p >> 16) & 0xFF));
}

int SetCursorPos(int x, int y)
{
    Display *d = display();
    if (!d)
        return 0;
    XWarpPointer(d, None, DefaultRootWindow(d), 0, 0, 0, 0, x, y);
    XFlush(d);
    return 1;
}

/* The button flags of Windows' mouse_event: left down 2, left up 4, right down 8, right up 16. */
void mouse_event(int dwFlags, int dx, int dy, int dwData, int dwExtraInfo)
{
    Display *d = display();
    (void)dx; (void)dy; (void)dwData; (void)dwExtraInfo;
    if (!d)
        return;
    if (dwFlags & 0x02) XTestFakeButtonEvent(d, 1, True, CurrentTime);
    if (dwFlags & 0x04) XTestFakeButtonEvent(d, 1, False, CurrentTime);
    if (dwFlags & 0x08) XTestFakeButtonEvent(d, 3, True, CurrentTime);
    if (dwFlags & 0x10) XTestFakeButtonEvent(d, 3, False, CurrentTime);
    XFlush(d);
}

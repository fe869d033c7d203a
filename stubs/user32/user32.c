/* Stand-in for the Windows DLLs user32 and gdi32, which this machine cannot have.
 * Only the calls the program makes, over X11 on the program's display (Xvfb here): the screen's
 * pixel colour with XGetImage, the mouse buttons and Ctrl with XQueryPointer, the pointer's moves
 * and clicks with XWarpPointer and XTest, and the hotkeys: RegisterHotKey grabs its key on the
 * display for a thread of its own, which posts WM_HOTKEY to the window when the keys are released
 * (as Mono's Windows Forms takes a posted message: an X ClientMessage "_SWF_PostMessageAtom"). */
#include <X11/Xlib.h>
#include <X11/Xutil.h>
#include <X11/keysym.h>
#include <X11/extensions/XTest.h>
#include <poll.h>
#include <pthread.h>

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

/* The hotkeys, grabbed on a display connection of their own that only hotkey_loop reads;
 * the lock keeps the calls on it to one thread at a time. */
#define WM_HOTKEY 0x312
static struct { long hwnd; int id, vk, mods, used; KeyCode code; unsigned int mask; } hotkeys[32];
static Display *hk;
static pthread_mutex_t hk_lock = PTHREAD_MUTEX_INITIALIZER;

/* The key with Lock and NumLock off or on, as a hand may have them. */
static void grab(int i, int on)
{
    unsigned int locks[] = { 0, LockMask, Mod2Mask, LockMask | Mod2Mask };
    int k;
    for (k = 0; k < 4; k++) {
        if (on)
            XGrabKey(hk, hotkeys[i].code, hotkeys[i].mask | locks[k], DefaultRootWindow(hk), False, GrabModeAsync, GrabModeAsync);
        else
            XUngrabKey(hk, hotkeys[i].code, hotkeys[i].mask | locks[k], DefaultRootWindow(hk));
    }
    XSync(hk, False);
}

/* WM_HOTKEY, posted to the registered window: wParam the id, lParam the modifiers and the key. */
static void post(int i)
{
    XEvent ev = { 0 };
    ev.xclient.type = ClientMessage;
    ev.xclient.window = hotkeys[i].hwnd;
    ev.xclient.message_type = XInternAtom(hk, "_SWF_PostMessageAtom", False);
    ev.xclient.format = 32;
    ev.xclient.data.l[0] = hotkeys[i].hwnd;
    ev.xclient.data.l[1] = WM_HOTKEY;
    ev.xclient.data.l[2] = hotkeys[i].id;
    ev.xclient.data.l[3] = hotkeys[i].mods | (hotkeys[i].vk << 16);
    XSendEvent(hk, hotkeys[i].hwnd, False, NoEventMask, &ev);
    XFlush(hk);
}

/* The press ends the keyboard grab it started, so the releases go where they would without it;
 * the post waits until the hotkey's modifiers are up, as the window holds them down till then. */
static void *hotkey_loop(void *arg)
{
    struct pollfd p = { ConnectionNumber(hk), POLLIN, 0 };
    XEvent ev;
    Window root, child;
    int rx, ry, wx, wy, i;
    unsigned int mask, waiting = 0;
    (void)arg;
    for (;;) {
        poll(&p, 1, waiting ? 20 : 200);
        pthread_mutex_lock(&hk_lock);
        while (XPending(hk)) {
            XNextEvent(hk, &ev);
            if (ev.type != KeyPress)
                continue;
            mask = ev.xkey.state & (ShiftMask | ControlMask | Mod1Mask | Mod4Mask);
            for (i = 0; i < 32; i++)
                if (hotkeys[i].used && hotkeys[i].code == ev.xkey.keycode && hotkeys[i].mask == mask) {
                    XUngrabKeyboard(hk, CurrentTime);
                    XFlush(hk);
                    waiting |= 1u << i;
                }
        }
        if (waiting) {
            XQueryPointer(hk, DefaultRootWindow(hk), &root, &child, &rx, &ry, &wx, &wy, &mask);
            for (i = 0; i < 32; i++)
                if ((waiting >> i & 1) && !(mask & hotkeys[i].mask)) {
                    waiting &= ~(1u << i);
                    if (hotkeys[i].used)
                        post(i);
                }
        }
        pthread_mutex_unlock(&hk_lock);
    }
    return NULL;
}

/* Modifiers: MOD_ALT 1, MOD_CONTROL 2, MOD_SHIFT 4, MOD_WIN 8. Keys: VK_F1 (0x70) to VK_F12. */
int RegisterHotKey(void *hwnd, int id, int fsModifiers, int vk)
{
    pthread_t t;
    int i, result = 0;

    if (vk < 0x70 || vk > 0x7B)
        return 0;
    pthread_mutex_lock(&hk_lock);
    if (!hk && (hk = XOpenDisplay(NULL)) != NULL)
        pthread_create(&t, NULL, hotkey_loop, NULL);
    for (i = 0; hk && i < 32 && !result; i++) {
        if (hotkeys[i].used)
            continue;
        hotkeys[i].hwnd = (long)hwnd;
        hotkeys[i].id = id;
        hotkeys[i].vk = vk;
        hotkeys[i].mods = fsModifiers;
        hotkeys[i].code = XKeysymToKeycode(hk, XK_F1 + (vk - 0x70));
        hotkeys[i].mask = (fsModifiers & 1 ? Mod1Mask : 0) | (fsModifiers & 2 ? ControlMask : 0)
                          | (fsModifiers & 4 ? ShiftMask : 0) | (fsModifiers & 8 ? Mod4Mask : 0);
        hotkeys[i].used = 1;
        grab(i, 1);
        result = 1;
    }
    pthread_mutex_unlock(&hk_lock);
    return result;
}

int UnregisterHotKey(void *hwnd, int id)
{
    int i, result = 0;
    pthread_mutex_lock(&hk_lock);
    for (i = 0; i < 32; i++)
        if (hotkeys[i].used && hotkeys[i].hwnd == (long)hwnd && hotkeys[i].id == id) {
            grab(i, 0);
            hotkeys[i].used = 0;
            result = 1;
        }
    pthread_mutex_unlock(&hk_lock);
    return result;
}

/* One device context: the whole screen. */
int GetDC(int hwnd)
{
    (void)hwnd;
    return display() ? 1 : 0;
}

int ReleaseDC(int hwnd, int hdc)
{
    (void)hwnd;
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

/* Stand-in for the Windows user32 library under Mono on Linux (libuser32.so).
 * Window look-ups do the real work on X11: a window handle is the X id of a top-level window.
 * What only the Windows shell and window manager do (caption drag, posted messages, hot keys,
 * showing, child windows and dialog items) returns as Windows does when nothing is there.
 * No call ends the process: X errors are ignored, and without a display there is no window. */
#include <X11/Xlib.h>
#include <X11/Xatom.h>
#include <stdlib.h>
#include <string.h>

typedef struct { int left, top, right, bottom; } RECT;

static int ignore_error(Display *d, XErrorEvent *e) { (void)d; (void)e; return 0; }

static Display *display(void)
{
    static Display *d;
    if (!d) {
        d = XOpenDisplay(NULL);
        if (d) XSetErrorHandler(ignore_error);
    }
    return d;
}

static int title_is(Display *d, Window w, const char *title)
{
    Atom utf8 = XInternAtom(d, "UTF8_STRING", False), type;
    int format, same = 0;
    unsigned long n, after;
    unsigned char *value = NULL;
    if (XGetWindowProperty(d, w, XInternAtom(d, "_NET_WM_NAME", False), 0, 1024, False, utf8,
                           &type, &format, &n, &after, &value) == Success && value) {
        same = strcmp((char *)value, title) == 0;
        XFree(value);
        if (same) return 1;
    }
    char *name = NULL;
    if (XFetchName(d, w, &name) && name) {
        same = strcmp(name, title) == 0;
        XFree(name);
    }
    return same;
}

static Window find_titled(Display *d, Window parent, const char *title, int depth)
{
    Window root, up, *kids = NULL, found = 0;
    unsigned int n;
    if (!XQueryTree(d, parent, &root, &up, &kids, &n)) return 0;
    for (unsigned int i = n; i-- > 0 && !found;)
        if (title_is(d, kids[i], title)) found = kids[i];
    for (unsigned int i = n; depth > 0 && i-- > 0 && !found;)
        found = find_titled(d, kids[i], title, depth - 1);
    if (kids) XFree(kids);
    return found;
}

int FindWindow(const char *cls, const char *title)
{
    Display *d = display();
    (void)cls;
    if (!d || !title) return 0;
    return (int)find_titled(d, DefaultRootWindow(d), title, 2);
}
int FindWindowA(const char *cls, const char *title) { return FindWindow(cls, title); }

int IsWindow(int hwnd)
{
    Display *d = display();
    XWindowAttributes a;
    return d && hwnd && XGetWindowAttributes(d, (Window)hwnd, &a) ? 1 : 0;
}

int IsWindowVisible(int hwnd)
{
    Display *d = display();
    XWindowAttributes a;
    return d && hwnd && XGetWindowAttributes(d, (Window)hwnd, &a) && a.map_state == IsViewable ? 1 : 0;
}

int GetWindowRect(int hwnd, RECT *r)
{
    Display *d = display();
    XWindowAttributes a;
    Window child;
    int x, y;
    if (!d || !hwnd || !XGetWindowAttributes(d, (Window)hwnd, &a)) return 0;
    XTranslateCoordinates(d, (Window)hwnd, DefaultRootWindow(d), 0, 0, &x, &y, &child);
    r->left = x; r->top = y; r->right = x + a.width; r->bottom = y + a.height;
    return 1;
}

int GetForegroundWindow(void)
{
    Display *d = display();
    Window focus, root, up, *kids;
    unsigned int n;
    int revert;
    if (!d) return 0;
    XGetInputFocus(d, &focus, &revert);
    if (focus == None || focus == PointerRoot) return 0;
    root = DefaultRootWindow(d);
    while (focus != root && XQueryTree(d, focus, &root, &up, &kids, &n)) {
        if (kids) XFree(kids);
        if (up == root) return (int)focus;
        focus = up;
    }
    return 0;
}

int GetWindowThreadProcessId(int hwnd, int *pid)
{
    Display *d = display();
    Atom type;
    int format, id = 0;
    unsigned long n, after;
    unsigned char *value = NULL;
    if (d && hwnd && XGetWindowProperty(d, (Window)hwnd, XInternAtom(d, "_NET_WM_PID", False), 0, 1, False,
                                        XA_CARDINAL, &type, &format, &n, &after, &value) == Success && value) {
        if (n == 1) id = (int)*(unsigned long *)value;
        XFree(value);
    }
    if (pid) *pid = id;
    return id;
}

int SendMessage(void *hwnd, int msg, int wparam, int lparam) { (void)hwnd; (void)msg; (void)wparam; (void)lparam; return 0; }
int SendMessageA(void *hwnd, int msg, int wparam, int lparam) { return SendMessage(hwnd, msg, wparam, lparam); }
int ReleaseCapture(void) { return 1; }
int PostMessage(int hwnd, int msg, int wparam, int lparam) { (void)hwnd; (void)msg; (void)wparam; (void)lparam; return 0; }
int PostMessageA(int hwnd, int msg, int wparam, int lparam) { return PostMessage(hwnd, msg, wparam, lparam); }
int RegisterHotKey(void *hwnd, int id, int modifiers, int vk) { (void)hwnd; (void)id; (void)modifiers; (void)vk; return 0; }
int UnregisterHotKey(void *hwnd, int id) { (void)hwnd; (void)id; return 0; }
int ShowWindow(void *hwnd, int cmd) { (void)hwnd; (void)cmd; return 0; }
int FindWindowEx(int parent, int after, const char *cls, const char *title) { (void)parent; (void)after; (void)cls; (void)title; return 0; }
int FindWindowExA(int parent, int after, const char *cls, const char *title) { return FindWindowEx(parent, after, cls, title); }
int GetDlgItem(int dialog, int id) { (void)dialog; (void)id; return 0; }

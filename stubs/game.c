/* Stand-in for the game client's window: a top-level X window titled 四国军棋角色版 at the
 * position given (game x y [width height]), which stays until it is closed or killed.
 * It holds no game; it lets the panel's window tracking be tried. */
#include <X11/Xlib.h>
#include <X11/Xatom.h>
#include <X11/Xutil.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

int main(int argc, char **argv)
{
    const char *title = "四国军棋角色版";
    int x = argc > 2 ? atoi(argv[1]) : 100, y = argc > 2 ? atoi(argv[2]) : 100;
    int w = argc > 4 ? atoi(argv[3]) : 800, h = argc > 4 ? atoi(argv[4]) : 600;
    Display *d = XOpenDisplay(NULL);
    if (!d) return 1;
    Window win = XCreateSimpleWindow(d, DefaultRootWindow(d), x, y, w, h, 0, 0, WhitePixel(d, 0));
    XSizeHints hints = { .flags = USPosition | PPosition, .x = x, .y = y };
    XSetWMNormalHints(d, win, &hints);
    XStoreName(d, win, title);
    XChangeProperty(d, win, XInternAtom(d, "_NET_WM_NAME", False), XInternAtom(d, "UTF8_STRING", False), 8,
                    PropModeReplace, (const unsigned char *)title, (int)strlen(title));
    unsigned long pid = (unsigned long)getpid();
    XChangeProperty(d, win, XInternAtom(d, "_NET_WM_PID", False), XA_CARDINAL, 32, PropModeReplace,
                    (const unsigned char *)&pid, 1);
    Atom del = XInternAtom(d, "WM_DELETE_WINDOW", False);
    XSetWMProtocols(d, win, &del, 1);
    XSelectInput(d, win, StructureNotifyMask);
    XMapRaised(d, win);
    XSync(d, False);
    XSetInputFocus(d, win, RevertToParent, CurrentTime);
    for (;;) {
        XEvent e;
        XNextEvent(d, &e);
        if (e.type == MapNotify) XSetInputFocus(d, win, RevertToParent, CurrentTime);
        if (e.type == ClientMessage && (Atom)e.xclient.data.l[0] == del) break;
        if (e.type == DestroyNotify) break;
    }
    XCloseDisplay(d);
    return 0;
}

/*
 * Stand-in for Windows' user32, for CyroRix under Mono: the entry points frmSplash declares and
 * calls, done on the X display's top-level windows. A window handle is the X window id.
 */
#include <stdint.h>
#include <string.h>
#include <X11/Xlib.h>
#include <X11/Xutil.h>

#define SW_SHOWNORMAL 1
#define SW_SHOWMINIMIZED 2

typedef struct { int x, y; } POINTAPI;
typedef struct { int left, top, right, bottom; } RECT;
typedef struct {
    int length, flags, showCmd;
    POINTAPI ptMinPosition, ptMaxPosition;
    RECT rcNormalPosition;
} WINDOWPLACEMENT;

static int has_title(Display *display, Window window, const char *title)
{
    char *name = NULL;
    int found = XFetchName(display, window, &name) && name && strcmp(name, title) == 0;
    if (name)
        XFree(name);
    return found;
}

/* Looks the title up among the top-level windows, and inside the frames a window manager adds. */
static Window find_title(Display *display, Window parent, const char *title, int depth)
{
    Window root, up, *children = NULL, found = 0;
    unsigned int count, i;
    if (!XQueryTree(display, parent, &root, &up, &children, &count))
        return 0;
    for (i = 0; i < count && !found; i++) {
        if (has_title(display, children[i], title))
            found = children[i];
        else if (depth > 0)
            found = find_title(display, children[i], title, depth - 1);
    }
    if (children)
        XFree(children);
    return found;
}

intptr_t FindWindow(const char *className, const char *windowName)
{
    Display *display;
    Window found;
    (void)className;
    if (!windowName || !(display = XOpenDisplay(NULL)))
        return 0;
    found = find_title(display, DefaultRootWindow(display), windowName, 1);
    XCloseDisplay(display);
    return (intptr_t)found;
}

int GetWindowPlacement(intptr_t hWnd, WINDOWPLACEMENT *placement)
{
    Display *display = XOpenDisplay(NULL);
    XWindowAttributes attributes;
    int ok;
    if (!display)
        return 0;
    ok = XGetWindowAttributes(display, (Window)hWnd, &attributes);
    if (ok) {
        placement->flags = 0;
        placement->showCmd = attributes.map_state == IsViewable ? SW_SHOWNORMAL : SW_SHOWMINIMIZED;
        placement->rcNormalPosition.left = attributes.x;
        placement->rcNormalPosition.top = attributes.y;
        placement->rcNormalPosition.right = attributes.x + attributes.width;
        placement->rcNormalPosition.bottom = attributes.y + attributes.height;
    }
    XCloseDisplay(display);
    return ok != 0;
}

/* Maps and raises the window, and gives it the focus. */
static int bring_forward(intptr_t hWnd)
{
    Display *display = XOpenDisplay(NULL);
    if (!display)
        return 0;
    XMapRaised(display, (Window)hWnd);
    XSync(display, False);
    XSetInputFocus(display, (Window)hWnd, RevertToParent, CurrentTime);
    XSync(display, False);
    XCloseDisplay(display);
    return 1;
}

int ShowWindow(intptr_t hWnd, int nCmdShow)
{
    (void)nCmdShow;
    return bring_forward(hWnd);
}

int SetForegroundWindow(intptr_t hWnd)
{
    return bring_forward(hWnd);
}

/* No window messages cross processes here. */
int SendMessage(intptr_t hWnd, int wMsg, int wParam, const char *lParam)
{
    (void)hWnd; (void)wMsg; (void)wParam; (void)lParam;
    return 0;
}

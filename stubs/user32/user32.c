/* Stand-in for Windows' user32.dll under X11: GetActiveWindow and GetWindowRect, the two functions
 * that the form's Snapshot declares. Mono loads this libuser32.so for Lib "user32". */
#include <stdint.h>
#include <X11/Xlib.h>

typedef struct { int32_t left, top, right, bottom; } RECT;

static int ignore_error(Display *display, XErrorEvent *error) { return 0; }

static Display *open_display(void)
{
    static Display *display;
    if (!display) {
        display = XOpenDisplay(NULL);
        XSetErrorHandler(ignore_error);
    }
    return display;
}

/* The top-level window that holds the input focus; without one (as under Xvfb with no window
 * manager), the top-most viewable top-level window. */
Window GetActiveWindow(void)
{
    Display *display = open_display();
    if (!display) return 0;
    Window root = DefaultRootWindow(display), focus, parent, *children = NULL, found = 0;
    unsigned int count;
    int revert;
    XGetInputFocus(display, &focus, &revert);
    while (focus != None && focus != PointerRoot && focus != root
           && XQueryTree(display, focus, &root, &parent, &children, &count)) {
        if (children) XFree(children);
        if (parent == root) return focus;
        focus = parent;
    }
    if (!XQueryTree(display, root, &root, &parent, &children, &count)) return 0;
    for (unsigned int i = count; i-- > 0 && !found;) {
        XWindowAttributes attributes;
        if (XGetWindowAttributes(display, children[i], &attributes) && attributes.map_state == IsViewable)
            found = children[i];
    }
    if (children) XFree(children);
    return found;
}

/* The window's position on the root window and its size; 0 for a window it cannot read. */
int GetWindowRect(Window window, RECT *rect)
{
    Display *display = open_display();
    XWindowAttributes attributes;
    Window child;
    int x, y;
    if (!display || !window || !XGetWindowAttributes(display, window, &attributes)) return 0;
    XTranslateCoordinates(display, window, DefaultRootWindow(display), 0, 0, &x, &y, &child);
    rect->left = x;
    rect->top = y;
    rect->right = x + attributes.width;
    rect->bottom = y + attributes.height;
    return 1;
}

/*
 * Stand-in for the Windows screen calls of USER32 and GDI32, which are not on this machine:
 * GetCursorPos, GetDC, ReleaseDC and GetPixel, done on the X display named by DISPLAY.
 * Built into libUSER32.so beside ColoriNew.exe; ColoriNew.exe.config maps GDI32 to it.
 */
#include <X11/Xlib.h>
#include <X11/Xutil.h>

typedef struct { int x; int y; } POINTAPI;

static Display *display;

static Display *open_display(void)
{
    if (!display)
        display = XOpenDisplay(NULL);
    return display;
}

/* Writes the pointer's position on the root window; returns 0 when there is no display. */
int GetCursorPos(POINTAPI *point)
{
    Window root, child;
    int win_x, win_y;
    unsigned int mask;
    Display *d = open_display();
    if (!d)
        return 0;
    return XQueryPointer(d, DefaultRootWindow(d), &root, &child, &point->x, &point->y,
                         &win_x, &win_y, &mask) ? 1 : 0;
}

/* Only the whole screen (hwnd 0) is asked for: its handle is the root window. */
int GetDC(int hwnd)
{
    Display *d = open_display();
    return d ? (int)DefaultRootWindow(d) : 0;
}

int ReleaseDC(int hwnd, int hdc)
{
    return 1;
}

/* The pixel at (x, y) as a COLORREF, &H00BBGGRR; CLR_INVALID (-1) off the screen. */
int GetPixel(int hdc, int x, int y)
{
    XImage *image;
    unsigned long pixel;
    XColor colour;
    Display *d = open_display();
    if (!d || x < 0 || y < 0 || x >= DisplayWidth(d, DefaultScreen(d)) || y >= DisplayHeight(d, DefaultScreen(d)))
        return -1;
    image = XGetImage(d, (Window)hdc, x, y, 1, 1, AllPlanes, ZPixmap);
    if (!image)
        return -1;
    pixel = XGetPixel(image, 0, 0);
    XDestroyImage(image);
    colour.pixel = pixel;
    XQueryColor(d, DefaultColormap(d, DefaultScreen(d)), &colour);
    return (colour.red >> 8) | ((colour.green >> 8) << 8) | ((colour.blue >> 8) << 16);
}

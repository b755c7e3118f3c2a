/*
 * Stand-in for the five Windows API functions that CVC and ColorimetriceXercise declare
 * (gdi32 GetDeviceCaps, user32 GetDC, ReleaseDC, GetSystemMenu, RemoveMenu). Under Mono on
 * Linux there is no gdi32 or user32; the assemblies' .config files map those names to this library.
 * GetDeviceCaps answers from the X display; X windows have no system menu, so GetSystemMenu
 * and RemoveMenu answer 0.
 */
#include <X11/Xlib.h>
#include <X11/extensions/Xrandr.h>

#define HORZRES 8
#define VERTRES 10
#define BITSPIXEL 12
#define VREFRESH 116

int GetDC(int hwnd)
{
    (void)hwnd;
    return 1; /* the screen */
}

int ReleaseDC(int hwnd, int hdc)
{
    (void)hwnd;
    (void)hdc;
    return 1; /* released */
}

int GetDeviceCaps(int hdc, int nIndex)
{
    Display *dpy = XOpenDisplay(NULL);
    int screen, value = 0;
    (void)hdc;
    if (dpy == NULL)
        return 0;
    screen = DefaultScreen(dpy);
    switch (nIndex) {
    case HORZRES:
        value = DisplayWidth(dpy, screen);
        break;
    case VERTRES:
        value = DisplayHeight(dpy, screen);
        break;
    case BITSPIXEL:
        value = DefaultDepth(dpy, screen);
        break;
    case VREFRESH: {
        XRRScreenConfiguration *config = XRRGetScreenInfo(dpy, RootWindow(dpy, screen));
        if (config != NULL) {
            value = XRRConfigCurrentRate(config);
            XRRFreeScreenConfigInfo(config);
        }
        break;
    }
    }
    XCloseDisplay(dpy);
    return value;
}

void *GetSystemMenu(void *hWnd, int bRevert)
{
    (void)hWnd;
    (void)bRevert;
    return 0;
}

int RemoveMenu(void *hMenu, int nPosition, int wFlags)
{
    (void)hMenu;
    (void)nPosition;
    (void)wFlags;
    return 0;
}

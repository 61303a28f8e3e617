/* Stand-in for the two functions ColourDock's Form1 takes from user32.dll, a Windows DLL:
 * GetAsyncKeyState and GetCursorPos, answered from the X server. Mapped in ColourDock.exe.config
 * with dllmap; built beside the exe by src/ColourDock.vbproj. */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *display;

static Display *open_display(void) {
    if (!display) display = XOpenDisplay(NULL);
    return display;
}

static int key_down(Display *d, const char *keys, KeySym sym) {
    KeyCode code = XKeysymToKeycode(d, sym);
    return code && (keys[code / 8] & (1 << (code % 8)));
}

/* Windows virtual-key codes the program polls: letters, digits, Escape, Alt (VK_MENU). */
int GetAsyncKeyState(int vkey) {
    Display *d = open_display();
    char keys[32];
    int down = 0;
    if (!d) return 0;
    XQueryKeymap(d, keys);
    if (vkey >= 'A' && vkey <= 'Z') down = key_down(d, keys, XK_a + (vkey - 'A'));
    else if (vkey >= '0' && vkey <= '9') down = key_down(d, keys, XK_0 + (vkey - '0'));
    else if (vkey == 0x1B) down = key_down(d, keys, XK_Escape);
    else if (vkey == 0x12) down = key_down(d, keys, XK_Alt_L) || key_down(d, keys, XK_Alt_R);
    return down ? 0x8000 : 0;
}

typedef struct { int x, y; } POINT;

int GetCursorPos(POINT *point) {
    Display *d = open_display();
    Window root, child;
    int x, y, wx, wy;
    unsigned int mask;
    if (!d || !XQueryPointer(d, DefaultRootWindow(d), &root, &child, &x, &y, &wx, &wy, &mask)) return 0;
    point->x = x;
    point->y = y;
    return 1;
}

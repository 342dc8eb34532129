/* Stand-in for user32's GetAsyncKeyState (Windows only), built as libuser32.so beside WebradioS.exe,
   where Mono finds it for Lib "user32". It answers from the X server's real keyboard state
   (XQueryKeymap) for the keys the program asks about: Keys.Add, Keys.Subtract and Keys.Pause. */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *display;

int GetAsyncKeyState(int key)
{
    KeySym sym;
    KeyCode code;
    char keys[32];

    switch (key) {
    case 0x6B: sym = XK_KP_Add; break;       /* Keys.Add */
    case 0x6D: sym = XK_KP_Subtract; break;  /* Keys.Subtract */
    case 0x13: sym = XK_Pause; break;        /* Keys.Pause */
    default: return 0;
    }
    if (!display && !(display = XOpenDisplay(NULL)))
        return 0;
    code = XKeysymToKeycode(display, sym);
    if (!code)
        return 0;
    XQueryKeymap(display, keys);
    return (keys[code / 8] & (1 << (code % 8))) ? 0x8000 : 0;
}

/*
 * Stand-in for Windows' user32.dll on other systems, built as libuser32.so beside Copy++.exe.
 * It holds the one call Copy++ makes, GetAsyncKeyState: 0x8000 while the key is down on the
 * X display, read from the X server's keymap, else 0. The digit virtual-key codes 48-57 are the
 * same numbers as X's digit keysyms.
 */
#include <X11/Xlib.h>

static Display *display;

short GetAsyncKeyState(int vKey)
{
    char keys[32];
    KeyCode code;

    if (!display && !(display = XOpenDisplay(NULL)))
        return 0;
    code = XKeysymToKeycode(display, (KeySym)vKey);
    if (!code)
        return 0;
    XQueryKeymap(display, keys);
    return (keys[code / 8] & (1 << (code % 8))) ? (short)0x8000 : 0;
}

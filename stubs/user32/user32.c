/* Stand-in for Windows' user32 GetAsyncKeyState. Form1 declares it from Lib "user32", which Mono
   loads as libuser32.so. It answers from the X server's key state on the program's display:
   0x8000 while the key is down, else 0, for the virtual keys that Form1 asks for. */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static KeySym keysym(int vKey)
{
    switch (vKey) {
    case 0x0D: return XK_Return;
    case 0x21: return XK_Prior;
    case 0x22: return XK_Next;
    case 0x23: return XK_End;
    case 0x24: return XK_Home;
    case 0x2D: return XK_Insert;
    case 0x2E: return XK_Delete;
    }
    if (vKey >= 0x61 && vKey <= 0x66) return XK_KP_1 + (vKey - 0x61); /* NumPad1 to NumPad6 */
    if (vKey >= 0x70 && vKey <= 0x75) return XK_F1 + (vKey - 0x70);   /* F1 to F6 */
    return NoSymbol;
}

short GetAsyncKeyState(int vKey)
{
    static Display *display;
    char keys[32];
    KeySym sym = keysym(vKey);
    KeyCode code;

    if (sym == NoSymbol || (!display && !(display = XOpenDisplay(NULL))))
        return 0;
    code = XKeysymToKeycode(display, sym);
    if (!code)
        return 0;
    XQueryKeymap(display, keys);
    return (keys[code / 8] >> (code % 8)) & 1 ? (short)0x8000 : 0;
}

/* Stand-in for user32's GetKeyState, which modLogic.DetectKeyPress calls for the screenshot
 * hotkey. user32 is a Windows DLL; here the key state is read from the X display (XQueryKeymap).
 * Only the virtual-key codes that the Settings form can store are mapped: 44 (Print Screen),
 * A-Z, 0-9 and F1-F24. Returns -128 while the key is down, else 0. */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *display;

static KeySym keysym_of(int vk)
{
    if (vk == 44) return XK_Print;
    if (vk >= 'A' && vk <= 'Z') return XK_a + (vk - 'A');
    if (vk >= '0' && vk <= '9') return XK_0 + (vk - '0');
    if (vk >= 112 && vk <= 135) return XK_F1 + (vk - 112);
    return NoSymbol;
}

int GetKeyState(int vk)
{
    char keys[32];
    KeySym sym = keysym_of(vk);
    KeyCode code;

    if (sym == NoSymbol) return 0;
    if (!display && !(display = XOpenDisplay(NULL))) return 0;
    code = XKeysymToKeycode(display, sym);
    if (code == 0) return 0;
    XQueryKeymap(display, keys);
    return (keys[code / 8] & (1 << (code % 8))) ? -128 : 0;
}

/* Vervanger (stand-in) voor de Windows-aanroep GetAsyncKeyState uit user32.dll.
 * RIS leest in Timer2_Tick de toetsen via "Declare Function GetKeyPress Lib "user32"";
 * onder Mono stuurt de dllmap in app.config die aanroep naar deze bibliotheek
 * (libuser32.so, te vinden via LD_LIBRARY_PATH=stubs). Het antwoord komt uit de
 * toetsenbordtoestand van de X-server (XQueryKeymap op $DISPLAY, bijv. Xvfb).
 * Bouwen: gcc -shared -fPIC -o stubs/libuser32.so stubs/user32.c -lX11 */
#include <X11/Xlib.h>
#include <X11/keysym.h>

static Display *scherm;

/* Windows virtual-key code -> X keysym (0 = onbekend). */
static KeySym naar_keysym(int vk)
{
    if (vk >= '0' && vk <= '9') return XK_0 + (vk - '0');
    if (vk >= 'A' && vk <= 'Z') return XK_a + (vk - 'A');
    if (vk >= 0x60 && vk <= 0x69) return XK_KP_0 + (vk - 0x60);
    if (vk >= 0x70 && vk <= 0x87) return XK_F1 + (vk - 0x70);
    switch (vk) {
    case 0x08: return XK_BackSpace;
    case 0x09: return XK_Tab;
    case 0x0D: return XK_Return;
    case 0x10: return XK_Shift_L;
    case 0x11: return XK_Control_L;
    case 0x12: return XK_Alt_L;
    case 0x1B: return XK_Escape;
    case 0x20: return XK_space;
    case 0x21: return XK_Prior;
    case 0x22: return XK_Next;
    case 0x23: return XK_End;
    case 0x24: return XK_Home;
    case 0x25: return XK_Left;
    case 0x26: return XK_Up;
    case 0x27: return XK_Right;
    case 0x28: return XK_Down;
    case 0x2D: return XK_Insert;
    case 0x2E: return XK_Delete;
    case 0x6A: return XK_KP_Multiply;
    case 0x6B: return XK_KP_Add;
    case 0x6D: return XK_KP_Subtract;
    case 0x6E: return XK_KP_Decimal;
    case 0x6F: return XK_KP_Divide;
    case 0x90: return XK_Num_Lock;
    case 0x91: return XK_Scroll_Lock;
    case 0xBA: return XK_semicolon;
    case 0xBB: return XK_equal;
    case 0xBC: return XK_comma;
    case 0xBD: return XK_minus;
    case 0xBE: return XK_period;
    case 0xBF: return XK_slash;
    case 0xC0: return XK_grave;
    case 0xDB: return XK_bracketleft;
    case 0xDC: return XK_backslash;
    case 0xDD: return XK_bracketright;
    case 0xDE: return XK_apostrophe;
    }
    return 0;
}

static int ingedrukt(char *keymap, KeySym sym)
{
    KeyCode kc = XKeysymToKeycode(scherm, sym);
    return kc != 0 && (keymap[kc / 8] & (1 << (kc % 8)));
}

/* Geeft 0x8000 terug zolang de toets is ingedrukt, anders 0. */
int GetAsyncKeyState(int vk)
{
    char keymap[32];
    KeySym sym = naar_keysym(vk);
    if (sym == 0) return 0;
    if (scherm == NULL) scherm = XOpenDisplay(NULL);
    if (scherm == NULL) return 0;
    XQueryKeymap(scherm, keymap);
    if (ingedrukt(keymap, sym)) return 0x8000;
    if (vk == 0x10) return ingedrukt(keymap, XK_Shift_R) ? 0x8000 : 0;
    if (vk == 0x11) return ingedrukt(keymap, XK_Control_R) ? 0x8000 : 0;
    if (vk == 0x12) return ingedrukt(keymap, XK_Alt_R) ? 0x8000 : 0;
    return 0;
}

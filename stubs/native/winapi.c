/*
 * winapi.c - a stand-in for the few Windows DLL functions (user32, kernel32, gdi32) that the
 * program declares, not the real Windows API. Under Mono on Linux the program's own config
 * (RallaLin.exe.config, from src/App.config) maps those DLL names here with <dllmap>.
 *
 * GetKeyState answers the real state of the keys from the X server (high bit set while a key is
 * down, as Windows does); the toggle bit (Caps Lock etc.) is not reported. Global hotkeys and
 * atoms are accepted but never fire, as X has no such thing here. There are no Windows window
 * handles and no cursor handles, so the window and cursor functions answer "none", and the
 * program goes its usual way for that case.
 *
 * Built with: gcc -shared -fPIC -o libwinapi.so winapi.c -lX11
 */
#include <X11/Xlib.h>
#include <X11/keysym.h>
#include <stddef.h>
#include <stdint.h>

/* ---- user32: hotkeys ---- */

unsigned int RegisterHotKey(void *hwnd, int id, int modifiers, int key)
{
    return 1;
}

int UnregisterHotKey(void *hwnd, int id)
{
    return 1;
}

/* ---- kernel32: atoms ---- */

static int mintNextAtom = 0xC000; /* string atoms on Windows lie in 0xC000-0xFFFF */

int GlobalAddAtom(const char *name)
{
    return mintNextAtom++;
}

int GlobalDeleteAtom(int atom)
{
    return 0; /* Windows answers 0 when the atom was deleted */
}

/* ---- user32: key state ---- */

static Display *mobjDisplay = NULL;

/* Whether the key with this keysym is down in the keymap. */
static int IsKeySymDown(const char *keys, KeySym sym)
{
    KeyCode code = XKeysymToKeycode(mobjDisplay, sym);
    if (code == 0) return 0;
    return (keys[code / 8] >> (code % 8)) & 1;
}

/* The X keysyms of a Windows virtual key (at most two, 0 ends). */
static void GetKeySyms(int vkey, KeySym *sym1, KeySym *sym2)
{
    *sym1 = 0;
    *sym2 = 0;
    if (vkey >= 'A' && vkey <= 'Z') { *sym1 = XK_a + (vkey - 'A'); return; }
    if (vkey >= '0' && vkey <= '9') { *sym1 = XK_0 + (vkey - '0'); return; }
    if (vkey >= 0x70 && vkey <= 0x87) { *sym1 = XK_F1 + (vkey - 0x70); return; }
    if (vkey >= 0x60 && vkey <= 0x69) { *sym1 = XK_KP_0 + (vkey - 0x60); return; }
    switch (vkey) {
    case 0x10: *sym1 = XK_Shift_L; *sym2 = XK_Shift_R; break;      /* VK_SHIFT */
    case 0x11: *sym1 = XK_Control_L; *sym2 = XK_Control_R; break;  /* VK_CONTROL */
    case 0x12: *sym1 = XK_Alt_L; *sym2 = XK_Alt_R; break;          /* VK_MENU */
    case 0x5B: *sym1 = XK_Super_L; break;                          /* VK_LWIN */
    case 0x5C: *sym1 = XK_Super_R; break;                          /* VK_RWIN */
    case 0xA0: *sym1 = XK_Shift_L; break;
    case 0xA1: *sym1 = XK_Shift_R; break;
    case 0xA2: *sym1 = XK_Control_L; break;
    case 0xA3: *sym1 = XK_Control_R; break;
    case 0xA4: *sym1 = XK_Alt_L; break;
    case 0xA5: *sym1 = XK_Alt_R; break;
    case 0x08: *sym1 = XK_BackSpace; break;
    case 0x09: *sym1 = XK_Tab; break;
    case 0x0D: *sym1 = XK_Return; *sym2 = XK_KP_Enter; break;
    case 0x13: *sym1 = XK_Pause; break;
    case 0x14: *sym1 = XK_Caps_Lock; break;
    case 0x1B: *sym1 = XK_Escape; break;
    case 0x20: *sym1 = XK_space; break;
    case 0x21: *sym1 = XK_Prior; break;
    case 0x22: *sym1 = XK_Next; break;
    case 0x23: *sym1 = XK_End; break;
    case 0x24: *sym1 = XK_Home; break;
    case 0x25: *sym1 = XK_Left; break;
    case 0x26: *sym1 = XK_Up; break;
    case 0x27: *sym1 = XK_Right; break;
    case 0x28: *sym1 = XK_Down; break;
    case 0x2C: *sym1 = XK_Print; break;
    case 0x2D: *sym1 = XK_Insert; break;
    case 0x2E: *sym1 = XK_Delete; break;
    case 0x6A: *sym1 = XK_KP_Multiply; break;
    case 0x6B: *sym1 = XK_KP_Add; break;
    case 0x6D: *sym1 = XK_KP_Subtract; break;
    case 0x6E: *sym1 = XK_KP_Decimal; break;
    case 0x6F: *sym1 = XK_KP_Divide; break;
    }
}

short GetKeyState(int vkey)
{
    char keys[32];
    KeySym sym1, sym2;

    GetKeySyms(vkey, &sym1, &sym2);
    if (sym1 == 0) return 0;
    if (mobjDisplay == NULL) mobjDisplay = XOpenDisplay(NULL);
    if (mobjDisplay == NULL) return 0;
    XQueryKeymap(mobjDisplay, keys);
    if (IsKeySymDown(keys, sym1) || (sym2 != 0 && IsKeySymDown(keys, sym2)))
        return (short)0x8000;
    return 0;
}

/* ---- user32: windows ---- */

void *GetWindow(void *hwnd, int cmd)
{
    return NULL;
}

int GetWindowLongA(void *hwnd, int index)
{
    return 0;
}

int GetWindowTextLengthA(void *hwnd)
{
    return 0;
}

int GetWindowTextA(void *hwnd, char *text, int max)
{
    return 0;
}

int GetWindowRect(void *hwnd, void *rect)
{
    return 0;
}

/* ---- user32: cursor ---- */

int GetCursorInfo(void *info)
{
    return 0;
}

void *CopyIcon(void *icon)
{
    return NULL;
}

int GetIconInfo(void *icon, void *info)
{
    return 0;
}

/* ---- gdi32 ---- */

void *DeleteObject(void *obj)
{
    return NULL;
}

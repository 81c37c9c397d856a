/*
 * winapi.c - a stand-in for the few Windows DLL functions (user32, kernel32, gdi32) that the
 * program declares, not the real Windows API. Under Mono on Linux the program's own config
 * (RallaLin.exe.config, from src/App.config) maps those DLL names here with <dllmap>.
 *
 * GetKeyState answers the real state of the keys from the X server (high bit set while a key is
 * down, as Windows does); the toggle bit (Caps Lock etc.) is not reported. RegisterHotKey grabs
 * the key on the X root window, and a thread posts WM_HOTKEY to the window when it is pressed, as
 * an X ClientMessage that Mono's X11 driver turns into a posted message. Atoms are only numbered.
 * The window functions walk the X server's top-level windows (Mono's window handles are X window
 * ids): their stacking order, visibility, title and rectangle. There are no cursor handles, so the
 * cursor functions answer "none", and the program goes its usual way for that case. An icon
 * handle from Mono's Bitmap.GetHicon is a libgdiplus image, so DestroyIcon disposes that image.
 *
 * Built with: gcc -shared -fPIC -o libwinapi.so winapi.c -lX11 -lpthread -ldl
 */
#include <X11/Xlib.h>
#include <X11/Xatom.h>
#include <X11/keysym.h>
#include <dlfcn.h>
#include <poll.h>
#include <pthread.h>
#include <stddef.h>
#include <stdint.h>
#include <string.h>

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

static Display *OpenDisplay(void)
{
    if (mobjDisplay == NULL) mobjDisplay = XOpenDisplay(NULL);
    return mobjDisplay;
}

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
    if (OpenDisplay() == NULL) return 0;
    XQueryKeymap(mobjDisplay, keys);
    if (IsKeySymDown(keys, sym1) || (sym2 != 0 && IsKeySymDown(keys, sym2)))
        return (short)0x8000;
    return 0;
}

/* ---- user32: hotkeys ---- */

/* A hotkey grabs its key on the root window through a connection of its own, read by a thread
   that posts WM_HOTKEY to the window when the key is pressed. As on Windows, the hotkeys of a
   window go when the window is destroyed. */
static Display *mobjHotKeyDisplay = NULL;
static pthread_mutex_t mobjHotKeyMutex = PTHREAD_MUTEX_INITIALIZER;

#define MAX_HOTKEYS 64
static struct {
    Window hwnd;
    int id;
    KeyCode codes[2];
    unsigned int modifiers;
} marrHotKeys[MAX_HOTKEYS];
static int mintHotKeyCount = 0;

/* Caps Lock and Num Lock are grabbed too, so the key acts whether they are on or not. */
static const unsigned int marrLockMasks[] = { 0, LockMask, Mod2Mask, LockMask | Mod2Mask };
#define HOTKEY_MASKS (ShiftMask | ControlMask | Mod1Mask | Mod4Mask)

/* Posts WM_HOTKEY (wParam = id) the way Mono's X11 driver reads posted messages. */
static void PostHotKey(Window hwnd, int id)
{
    XEvent objEvent = { 0 };
    objEvent.xclient.type = ClientMessage;
    objEvent.xclient.window = hwnd;
    objEvent.xclient.message_type = XInternAtom(mobjHotKeyDisplay, "_SWF_PostMessageAtom", False);
    objEvent.xclient.format = 32;
    objEvent.xclient.data.l[0] = hwnd;
    objEvent.xclient.data.l[1] = 0x312; /* WM_HOTKEY */
    objEvent.xclient.data.l[2] = id;
    XSendEvent(mobjHotKeyDisplay, hwnd, False, NoEventMask, &objEvent);
    XFlush(mobjHotKeyDisplay);
}

/* Grabs (blnGrab) or lets go of the keys of hotkey i on the root window. */
static void GrabHotKey(int i, int blnGrab)
{
    Window objRoot = DefaultRootWindow(mobjHotKeyDisplay);
    int c, l;

    for (c = 0; c < 2; c++) {
        if (marrHotKeys[i].codes[c] == 0) continue;
        for (l = 0; l < 4; l++) {
            if (blnGrab)
                XGrabKey(mobjHotKeyDisplay, marrHotKeys[i].codes[c], marrHotKeys[i].modifiers | marrLockMasks[l],
                         objRoot, False, GrabModeAsync, GrabModeAsync);
            else
                XUngrabKey(mobjHotKeyDisplay, marrHotKeys[i].codes[c], marrHotKeys[i].modifiers | marrLockMasks[l], objRoot);
        }
    }
    XSync(mobjHotKeyDisplay, False);
}

/* Lets go of hotkey i; another hotkey on the same keys keeps its grab. */
static void RemoveHotKey(int i)
{
    int j;

    GrabHotKey(i, 0);
    marrHotKeys[i] = marrHotKeys[--mintHotKeyCount];
    for (j = 0; j < mintHotKeyCount; j++) GrabHotKey(j, 1);
}

static void *ReadHotKeys(void *arg)
{
    struct pollfd objPoll = { ConnectionNumber(mobjHotKeyDisplay), POLLIN, 0 };
    XEvent objEvent;
    int i, c;

    for (;;) {
        /* The timeout also catches events that an XSync in GrabHotKey already queued. */
        poll(&objPoll, 1, 200);
        pthread_mutex_lock(&mobjHotKeyMutex);
        while (XPending(mobjHotKeyDisplay)) {
            XNextEvent(mobjHotKeyDisplay, &objEvent);
            if (objEvent.type == DestroyNotify)
                for (i = mintHotKeyCount - 1; i >= 0; i--)
                    if (marrHotKeys[i].hwnd == objEvent.xdestroywindow.window) RemoveHotKey(i);
            if (objEvent.type != KeyPress) continue;
            for (i = 0; i < mintHotKeyCount; i++)
                for (c = 0; c < 2; c++)
                    if (marrHotKeys[i].codes[c] != 0 && marrHotKeys[i].codes[c] == objEvent.xkey.keycode
                        && marrHotKeys[i].modifiers == (objEvent.xkey.state & HOTKEY_MASKS))
                        PostHotKey(marrHotKeys[i].hwnd, marrHotKeys[i].id);
        }
        pthread_mutex_unlock(&mobjHotKeyMutex);
    }
    return NULL;
}

unsigned int RegisterHotKey(void *hwnd, int id, int modifiers, int key)
{
    KeySym sym1, sym2;
    pthread_t objThread;
    int i;

    GetKeySyms(key, &sym1, &sym2);
    pthread_mutex_lock(&mobjHotKeyMutex);
    if (mobjHotKeyDisplay == NULL) {
        mobjHotKeyDisplay = XOpenDisplay(NULL);
        if (mobjHotKeyDisplay != NULL && pthread_create(&objThread, NULL, ReadHotKeys, NULL) == 0)
            pthread_detach(objThread);
    }
    if (mobjHotKeyDisplay == NULL || sym1 == 0 || mintHotKeyCount == MAX_HOTKEYS) {
        pthread_mutex_unlock(&mobjHotKeyMutex);
        return 0;
    }
    i = mintHotKeyCount++;
    marrHotKeys[i].hwnd = (Window)hwnd;
    marrHotKeys[i].id = id;
    marrHotKeys[i].codes[0] = XKeysymToKeycode(mobjHotKeyDisplay, sym1);
    marrHotKeys[i].codes[1] = sym2 != 0 ? XKeysymToKeycode(mobjHotKeyDisplay, sym2) : 0;
    /* MOD_ALT 1, MOD_CONTROL 2, MOD_SHIFT 4, MOD_WIN 8 */
    marrHotKeys[i].modifiers = ((modifiers & 1) ? Mod1Mask : 0) | ((modifiers & 2) ? ControlMask : 0)
                             | ((modifiers & 4) ? ShiftMask : 0) | ((modifiers & 8) ? Mod4Mask : 0);
    XSelectInput(mobjHotKeyDisplay, (Window)hwnd, StructureNotifyMask); /* for DestroyNotify */
    GrabHotKey(i, 1);
    pthread_mutex_unlock(&mobjHotKeyMutex);
    return 1;
}

int UnregisterHotKey(void *hwnd, int id)
{
    int i, blnFound = 0;

    pthread_mutex_lock(&mobjHotKeyMutex);
    for (i = 0; i < mintHotKeyCount; i++) {
        if (marrHotKeys[i].hwnd == (Window)hwnd && marrHotKeys[i].id == id) {
            RemoveHotKey(i);
            blnFound = 1;
            break;
        }
    }
    pthread_mutex_unlock(&mobjHotKeyMutex);
    return blnFound;
}

/* ---- user32: windows ---- */

/* Windows' top-level windows are the root window's children here, in X's stacking order; under a
   window manager that reparents, they are its frames. */

#define WS_VISIBLE 0x10000000
#define WS_CAPTION 0x00C00000

static int HasProperty(Window objWindow, const char *name)
{
    Atom objType = None;
    int intFormat;
    unsigned long lngCount, lngAfter;
    unsigned char *data = NULL;

    XGetWindowProperty(mobjDisplay, objWindow, XInternAtom(mobjDisplay, name, False), 0, 0, False,
                       AnyPropertyType, &objType, &intFormat, &lngCount, &lngAfter, &data);
    if (data != NULL) XFree(data);
    return objType != None;
}

/* The application window of a top-level window: the first window in its tree, from the top,
   with a title or the window manager's WM_STATE; the window itself when there is none. */
static Window FindClientWindow(Window objWindow)
{
    Window objRoot, objParent, *arrChildren = NULL, objFound = 0;
    unsigned int intCount, i;

    if (HasProperty(objWindow, "WM_STATE") || HasProperty(objWindow, "WM_NAME")) return objWindow;
    if (!XQueryTree(mobjDisplay, objWindow, &objRoot, &objParent, &arrChildren, &intCount)) return 0;
    for (i = intCount; i > 0 && objFound == 0; i--) objFound = FindClientWindow(arrChildren[i - 1]);
    if (arrChildren != NULL) XFree(arrChildren);
    return objFound;
}

static Window GetClientWindow(Window objWindow)
{
    Window objClient = FindClientWindow(objWindow);
    return objClient != 0 ? objClient : objWindow;
}

/* Whether the window says it is a dock or panel, which Windows gives no caption. */
static int IsDock(Window objWindow)
{
    Atom objType = None, *arrTypes = NULL;
    int intFormat, blnDock = 0;
    unsigned long lngCount = 0, lngAfter, i;

    XGetWindowProperty(mobjDisplay, objWindow, XInternAtom(mobjDisplay, "_NET_WM_WINDOW_TYPE", False), 0, 16,
                       False, XA_ATOM, &objType, &intFormat, &lngCount, &lngAfter, (unsigned char **)&arrTypes);
    for (i = 0; i < lngCount; i++)
        if (arrTypes[i] == XInternAtom(mobjDisplay, "_NET_WM_WINDOW_TYPE_DOCK", False)) blnDock = 1;
    if (arrTypes != NULL) XFree(arrTypes);
    return blnDock;
}

/* GW_HWNDFIRST (0): the topmost top-level window; GW_HWNDNEXT (2): the next one below hwnd. */
void *GetWindow(void *hwnd, int cmd)
{
    Window objRoot, objParent, *arrChildren = NULL, objFound = 0;
    unsigned int intCount, i;

    if (OpenDisplay() == NULL) return NULL;
    if (!XQueryTree(mobjDisplay, DefaultRootWindow(mobjDisplay), &objRoot, &objParent, &arrChildren, &intCount))
        return NULL;
    /* XQueryTree lists the children from the bottom up. */
    if (cmd == 0 && intCount > 0) objFound = arrChildren[intCount - 1];
    if (cmd == 2)
        for (i = 1; i < intCount; i++)
            if (arrChildren[i] == (Window)hwnd) objFound = arrChildren[i - 1];
    if (arrChildren != NULL) XFree(arrChildren);
    return (void *)objFound;
}

/* GWL_STYLE (-16): WS_VISIBLE while the window is viewable, WS_CAPTION for an application window
   (not a menu, tooltip or other override-redirect window, and not a dock). */
int GetWindowLongA(void *hwnd, int index)
{
    XWindowAttributes objAttributes;
    int intStyle = 0;

    if (index != -16 || OpenDisplay() == NULL) return 0;
    if (!XGetWindowAttributes(mobjDisplay, (Window)hwnd, &objAttributes)) return 0;
    if (objAttributes.map_state == IsViewable) intStyle |= WS_VISIBLE;
    if (!objAttributes.override_redirect && !IsDock(GetClientWindow((Window)hwnd))) intStyle |= WS_CAPTION;
    return intStyle;
}

int GetWindowTextA(void *hwnd, char *text, int max)
{
    char *strName = NULL;
    int intLength = 0;

    if (OpenDisplay() == NULL) return 0;
    if (XFetchName(mobjDisplay, GetClientWindow((Window)hwnd), &strName) && strName != NULL) {
        intLength = strlen(strName);
        if (text != NULL && max > 0) {
            if (intLength > max - 1) intLength = max - 1;
            memcpy(text, strName, intLength);
            text[intLength] = 0;
        }
        XFree(strName);
    }
    return intLength;
}

int GetWindowTextLengthA(void *hwnd)
{
    return GetWindowTextA(hwnd, NULL, 0);
}

/* Its rectangle on the screen, border included (the frame, under a window manager). */
int GetWindowRect(void *hwnd, int *rect)
{
    XWindowAttributes objAttributes;

    if (OpenDisplay() == NULL || !XGetWindowAttributes(mobjDisplay, (Window)hwnd, &objAttributes)) return 0;
    rect[0] = objAttributes.x;
    rect[1] = objAttributes.y;
    rect[2] = objAttributes.x + objAttributes.width + 2 * objAttributes.border_width;
    rect[3] = objAttributes.y + objAttributes.height + 2 * objAttributes.border_width;
    return 1;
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

int DestroyIcon(void *icon)
{
    void *objGdiPlus = dlopen("libgdiplus.so.0", RTLD_LAZY | RTLD_NOLOAD); /* loaded by Mono */
    int (*GdipDisposeImage)(void *) = NULL;

    if (objGdiPlus != NULL) {
        GdipDisposeImage = (int (*)(void *))dlsym(objGdiPlus, "GdipDisposeImage");
        dlclose(objGdiPlus);
    }
    return icon != NULL && GdipDisposeImage != NULL && GdipDisposeImage(icon) == 0;
}

/* ---- gdi32 ---- */

void *DeleteObject(void *obj)
{
    return NULL;
}

/*
 * Stand-in for user32.dll's keybd_event, which the on-screen keyboards call: built as
 * libuser32.so beside rennenex.exe, where Mono finds it for "user32". It sends the key to the
 * X display (DISPLAY) through the XTest extension. The virtual-key codes are read as on a
 * Japanese keyboard; Shift is tracked, and for each key the X key and Shift state that give the
 * same character are pressed. Codes with no key (such as 240) do nothing.
 */
#include <X11/Xlib.h>
#include <X11/XKBlib.h>
#include <X11/keysym.h>
#include <X11/extensions/XTest.h>

#define KEYEVENTF_KEYUP 2
#define VK_SHIFT 0x10

static Display *display;
static int shift_down;            /* Shift as the caller has pressed it */
static KeyCode pressed[256];      /* X key pressed for each virtual key */
static int shift_changed[256];    /* Shift flipped around that key press */

/* The character of each virtual key, unshifted and with Shift, on a Japanese keyboard. */
static KeySym keysym_for(unsigned char vk, int shifted)
{
    static const char digits_shifted[] = { 0, '!', '"', '#', '$', '%', '&', '\'', '(', ')' };
    if (vk >= 'A' && vk <= 'Z')
        return shifted ? vk : vk + ('a' - 'A');
    if (vk >= '0' && vk <= '9')
        return shifted ? (digits_shifted[vk - '0'] ? digits_shifted[vk - '0'] : NoSymbol) : vk;
    switch (vk) {
    case 0x08: return XK_BackSpace;
    case 0x0D: return XK_Return;
    case 0x20: return XK_space;
    case 0x2E: return XK_Delete;
    case 106: return XK_KP_Multiply;
    case 107: return XK_KP_Add;
    case 109: return XK_KP_Subtract;
    case 111: return XK_KP_Divide;
    case 186: return shifted ? XK_asterisk : XK_colon;
    case 187: return shifted ? XK_plus : XK_semicolon;
    case 188: return shifted ? XK_less : XK_comma;
    case 189: return shifted ? XK_equal : XK_minus;
    case 190: return shifted ? XK_greater : XK_period;
    case 191: return shifted ? XK_question : XK_slash;
    case 192: return shifted ? XK_grave : XK_at;
    case 219: return shifted ? XK_braceleft : XK_bracketleft;
    case 220: return shifted ? XK_bar : XK_backslash;
    case 221: return shifted ? XK_braceright : XK_bracketright;
    case 222: return shifted ? XK_asciitilde : XK_asciicircum;
    case 226: return shifted ? XK_underscore : XK_backslash;
    default: return NoSymbol;
    }
}

static void send(KeyCode code, int down)
{
    XTestFakeKeyEvent(display, code, down, CurrentTime);
}

void keybd_event(unsigned char vk, unsigned char scan, unsigned int flags, unsigned long extra)
{
    int up = (flags & KEYEVENTF_KEYUP) != 0;
    KeyCode shift;
    (void)scan;
    (void)extra;

    if (!display && !(display = XOpenDisplay(NULL)))
        return;
    shift = XKeysymToKeycode(display, XK_Shift_L);

    if (vk == VK_SHIFT) {
        shift_down = !up;
        send(shift, !up);
    } else if (!up) {
        KeySym sym = keysym_for(vk, shift_down);
        KeyCode code = sym == NoSymbol ? 0 : XKeysymToKeycode(display, sym);
        if (code) {
            /* The level of the X key that gives this character: with Shift or without. */
            int needs_shift = XkbKeycodeToKeysym(display, code, 0, 0) != sym
                && XkbKeycodeToKeysym(display, code, 0, 1) == sym;
            shift_changed[vk] = needs_shift != shift_down;
            if (shift_changed[vk])
                send(shift, needs_shift);
            send(code, 1);
        }
        pressed[vk] = code;
    } else if (pressed[vk]) {
        send(pressed[vk], 0);
        if (shift_changed[vk])
            send(shift, shift_down);
        pressed[vk] = 0;
    }
    XFlush(display);
}

/*
 * Stand-in for Windows' user32.dll, built as libuser32.so for Mono: these machines have no
 * Windows desktop. It acts as the desktop would for the functions the program declares. It keeps
 * the installed low-level keyboard hooks and hands them the key presses it reads as lines on
 * standard input: "down 65" and "up 65" (virtual-key codes), and "focus PID", which makes that
 * process's window the foreground one (by default it is the program's own). After each key it
 * prints "in down 65 passed" or "in down 65 swallowed". Every key, character and mouse event the
 * program injects is printed on standard output as a line starting with "out", and injected keys
 * pass through the hooks flagged as injected.
 */
#include <dlfcn.h>
#include <pthread.h>
#include <stdint.h>
#include <stdio.h>
#include <unistd.h>

#define WH_KEYBOARD_LL 13
#define WM_KEYDOWN 0x100
#define WM_KEYUP 0x101
#define LLKHF_INJECTED 0x10
#define LLKHF_UP 0x80
#define INPUT_KEYBOARD 1
#define KEYEVENTF_KEYUP 2
#define KEYEVENTF_UNICODE 4
#define VK_PACKET 0xE7
#define MOUSEEVENTF_WHEEL 0x800

typedef intptr_t (*HOOKPROC)(int code, uintptr_t wParam, intptr_t lParam);
typedef struct { uint32_t vkCode, scanCode, flags, time; uintptr_t dwExtraInfo; } KBDLLHOOKSTRUCT;
typedef struct { int32_t dx, dy; uint32_t mouseData, dwFlags, time; uintptr_t dwExtraInfo; } MOUSEINPUT;
typedef struct { uint16_t wVk, wScan; uint32_t dwFlags, time; uintptr_t dwExtraInfo; } KEYBDINPUT;
typedef struct { uint32_t type; union { MOUSEINPUT mi; KEYBDINPUT ki; } u; } INPUT;
typedef struct { int32_t x, y; } POINT;

/* The installed hooks, the last installed on top; a hook's handle is its index plus one. */
static HOOKPROC hooks[64];
static int hook_count;
static pid_t foreground;
static POINT cursor;
static pthread_t reader;

/* Hands an event to the hooks from index 'top' down; 0 when no hook is left to take it. */
static intptr_t call_hooks(int top, int code, uintptr_t wParam, intptr_t lParam)
{
    for (int i = top; i >= 0; i--)
        if (hooks[i])
            return hooks[i](code, wParam, lParam);
    return 0;
}

/* Passes one key event through the hooks; nonzero when one of them swallowed it. */
static intptr_t key_event(uint32_t vk, uint32_t scan, int up, int injected)
{
    KBDLLHOOKSTRUCT k = { vk, scan, (up ? LLKHF_UP : 0) | (injected ? LLKHF_INJECTED : 0), 0, 0 };
    return call_hooks(hook_count - 1, 0, up ? WM_KEYUP : WM_KEYDOWN, (intptr_t)&k);
}

static void *read_input(void *unused)
{
    char line[256], word[16];
    unsigned n;
    (void)unused;
    while (fgets(line, sizeof line, stdin)) {
        if (sscanf(line, "%15s %u", word, &n) != 2)
            continue;
        if (word[0] == 'f') {
            foreground = (pid_t)n;
        } else {
            int up = word[0] == 'u';
            intptr_t swallowed = key_event(n, 0, up, 0);
            printf("in %s %u %s\n", up ? "up" : "down", n, swallowed ? "swallowed" : "passed");
            fflush(stdout);
        }
    }
    return NULL;
}

void *SetWindowsHookExA(int idHook, HOOKPROC lpfn, void *hmod, uint32_t threadId)
{
    (void)hmod; (void)threadId;
    if (idHook != WH_KEYBOARD_LL || hook_count == 64)
        return NULL;
    if (!reader)
        pthread_create(&reader, NULL, read_input, NULL);
    hooks[hook_count++] = lpfn;
    return (void *)(intptr_t)hook_count;
}

int UnhookWindowsHookEx(void *hhk)
{
    intptr_t h = (intptr_t)hhk;
    if (h < 1 || h > hook_count || !hooks[h - 1])
        return 0;
    hooks[h - 1] = NULL;
    while (hook_count > 0 && !hooks[hook_count - 1])
        hook_count--;
    return 1;
}

intptr_t CallNextHookEx(void *hhk, int code, uintptr_t wParam, intptr_t lParam)
{
    return call_hooks((int)(intptr_t)hhk - 2, code, wParam, lParam);
}

/* A window handle here is the process id of its owner. */
void *GetForegroundWindow(void)
{
    return (void *)(intptr_t)(foreground ? foreground : getpid());
}

uint32_t GetWindowThreadProcessId(void *hwnd, uint32_t *pid)
{
    if (pid)
        *pid = (uint32_t)(intptr_t)hwnd;
    return (uint32_t)(intptr_t)hwnd;
}

uint32_t SendInput(uint32_t count, INPUT *inputs, int size)
{
    for (uint32_t i = 0; i < count; i++) {
        INPUT *in = (INPUT *)((char *)inputs + (size_t)i * size);
        if (in->type != INPUT_KEYBOARD)
            continue;
        KEYBDINPUT *k = &in->u.ki;
        int up = (k->dwFlags & KEYEVENTF_KEYUP) != 0;
        if (k->dwFlags & KEYEVENTF_UNICODE) {
            unsigned c = k->wScan;
            char s[4] = { 0 };
            if (c < 0x80) {
                s[0] = (char)c;
            } else if (c < 0x800) {
                s[0] = (char)(0xC0 | c >> 6); s[1] = (char)(0x80 | (c & 0x3F));
            } else {
                s[0] = (char)(0xE0 | c >> 12); s[1] = (char)(0x80 | (c >> 6 & 0x3F)); s[2] = (char)(0x80 | (c & 0x3F));
            }
            printf("out char %s %s\n", up ? "up" : "down", s);
            fflush(stdout);
            key_event(VK_PACKET, c, up, 1);
        } else {
            printf("out key %s %u\n", up ? "up" : "down", k->wVk);
            fflush(stdout);
            key_event(k->wVk, k->wScan, up, 1);
        }
    }
    return count;
}

void mouse_event(uint32_t flags, uint32_t dx, uint32_t dy, uint32_t data, uintptr_t extra)
{
    static const char *names[] = { "move", "leftdown", "leftup", "rightdown", "rightup", "middledown", "middleup" };
    (void)dx; (void)dy; (void)extra;
    for (int b = 0; b < 7; b++)
        if (flags & 1u << b)
            printf("out mouse %s\n", names[b]);
    if (flags & MOUSEEVENTF_WHEEL)
        printf("out mouse wheel %d\n", (int32_t)data);
    fflush(stdout);
}

int SetCursorPos(int x, int y)
{
    cursor.x = x;
    cursor.y = y;
    printf("out cursor %d %d\n", x, y);
    fflush(stdout);
    return 1;
}

int GetCursorPos(POINT *point)
{
    *point = cursor;
    return 1;
}

/* Under Mono an icon handle from Bitmap.GetHicon is a libgdiplus image, so it is freed there. */
int DestroyIcon(void *icon)
{
    int (*dispose)(void *) = (int (*)(void *))dlsym(dlopen("libgdiplus.so.0", RTLD_LAZY), "GdipDisposeImage");
    return dispose(icon) == 0;
}

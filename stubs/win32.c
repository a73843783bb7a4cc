/* Stand-in for the Windows DLLs that the programs declare (user32, gdi32, winmm, shell32, dwmapi).
 * Built with gcc into libuser32.so, libgdi32.so, libwinmm.so, libshell32.so and libdwmapi.so and
 * placed beside each program. There are no Win32 windows, device contexts, EUDC or sound device
 * here: each call answers as Windows does when it has nothing to act on. */
#include <stdint.h>
#include <stddef.h>
#include <dlfcn.h>

typedef intptr_t HANDLE;

/* user32 */
HANDLE SendMessage(HANDLE hWnd, uint32_t msg, HANDLE wParam, HANDLE lParam) { return 0; }
HANDLE FindWindow(const char *cls, const char *name) { return 0; }
HANDLE GetForegroundWindow(void) { return 0; }
int SetForegroundWindow(HANDLE hWnd) { return 1; }
int GetWindowThreadProcessId(HANDLE hWnd, int32_t *pid) { if (pid) *pid = 0; return 0; }
int AttachThreadInput(int32_t from, int32_t to, int attach) { return 1; }
int ShowWindowAsync(HANDLE hWnd, int32_t cmd) { return 1; }
int ShowWindow(HANDLE hWnd, int32_t cmd) { return 1; }
int IsIconic(HANDLE hWnd) { return 0; }
typedef struct { int32_t left, top, right, bottom; } RECT;
typedef struct { int32_t x, y; } POINT;
int GetWindowRect(HANDLE hWnd, RECT *r) { return 0; }
int GetClientRect(HANDLE hWnd, RECT *r) { return 0; }
int ClientToScreen(HANDLE hWnd, POINT *pt) { return 0; }
/* The left button flags (MOUSEEVENTF_LEFTDOWN 0x2, LEFTUP 0x4) are pressed and released at the
 * pointer's place on the X display (DISPLAY) through XTest; with no display or XTest, nothing. */
void mouse_event(uint32_t flags, int32_t dx, int32_t dy, uint32_t data, HANDLE extra)
{
    static void *x11, *xtst, *display;
    if (!display) {
        x11 = dlopen("libX11.so.6", RTLD_LAZY);
        xtst = dlopen("libXtst.so.6", RTLD_LAZY);
        if (!x11 || !xtst) return;
        display = ((void *(*)(const char *))dlsym(x11, "XOpenDisplay"))(NULL);
        if (!display) return;
    }
    int (*button)(void *, unsigned, int, unsigned long) =
        (int (*)(void *, unsigned, int, unsigned long))dlsym(xtst, "XTestFakeButtonEvent");
    if (flags & 0x2) button(display, 1, 1, 0);
    if (flags & 0x4) button(display, 1, 0, 0);
    ((int (*)(void *))dlsym(x11, "XFlush"))(display);
}
HANDLE GetDC(HANDLE hWnd) { return 0; }
int ReleaseDC(HANDLE hWnd, HANDLE hdc) { return 1; }

/* gdi32 */
int BitBlt(HANDLE dst, int x, int y, int w, int h, HANDLE src, int sx, int sy, uint32_t rop) { return 0; }
int EnableEUDC(int enable) { return 1; }

/* winmm: no sound device; the sound counts as played. */
int PlaySound(const void *sound, HANDLE hmod, uint32_t flags) { return 1; }

/* shell32 */
int SHObjectProperties(HANDLE hWnd, uint32_t type, const void *name, const void *page) { return 1; }

/* dwmapi (HRESULT form): composition is off. */
int32_t DwmIsCompositionEnabled(int32_t *enabled) { if (enabled) *enabled = 0; return 0; }
/* No window to read: E_HANDLE. */
int32_t DwmGetWindowAttribute(HANDLE hWnd, uint32_t attr, void *value, uint32_t size) { return (int32_t)0x80070006; }

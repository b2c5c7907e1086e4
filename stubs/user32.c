/* Stand-in for Windows' user32.dll, which these machines lack: a plain libuser32.so that
 * Mono binds the program's `Declare ... Lib "user32"` to. Only the functions the program
 * calls. Its desktop holds one top-level window for each title in the environment variable
 * USER32_WINDOWS (titles separated by '|'; none when unset); a handle it does not know
 * answers as an empty window. Key strokes and WM_SETICON are printed on standard output.
 * Build: gcc -shared -fPIC -o libuser32.so user32.c */
#include <stdio.h>
#include <stdint.h>
#include <string.h>
#include <stdlib.h>

#define DESKTOP 0x10000
#define MAXWIN 64
#define WM_GETICON 0x7F
#define WM_SETICON 0x80
#define GW_HWNDNEXT 2
#define GW_CHILD 5

static char titles[4096], *title[MAXWIN];
static intptr_t icon[MAXWIN][2];
static int count;

/* Reads the desktop's windows again whenever USER32_WINDOWS changes. */
static void desktop(void) {
    static char last[4096] = "\1";
    const char *env = getenv("USER32_WINDOWS");
    char *t;
    if (!env) env = "";
    if (strcmp(env, last) == 0) return;
    snprintf(last, sizeof last, "%s", env);
    snprintf(titles, sizeof titles, "%s", env);
    memset(icon, 0, sizeof icon);
    count = 0;
    for (t = strtok(titles, "|"); t && count < MAXWIN; t = strtok(NULL, "|"))
        title[count++] = t;
}

static int index_of(intptr_t hWnd) {
    desktop();
    return hWnd > DESKTOP && hWnd <= DESKTOP + count ? (int)(hWnd - DESKTOP - 1) : -1;
}

void keybd_event(uint8_t bVk, uint8_t bScan, uint32_t dwFlags, uintptr_t dwExtraInfo) {
    printf("keybd_event %d %s\n", bVk, dwFlags & 2 ? "up" : "down");
    fflush(stdout);
}

intptr_t SendMessageA(intptr_t hWnd, uint32_t Msg, intptr_t wParam, intptr_t lParam) {
    int i = index_of(hWnd);
    intptr_t old = 0;
    if (Msg == WM_SETICON) {
        printf("WM_SETICON %ld \"%s\" %s %ld\n", (long)hWnd, i < 0 ? "" : title[i],
               wParam ? "big" : "small", (long)lParam);
        fflush(stdout);
    }
    if (i < 0 || (Msg != WM_SETICON && Msg != WM_GETICON)) return 0;
    old = icon[i][wParam ? 1 : 0];
    if (Msg == WM_SETICON) icon[i][wParam ? 1 : 0] = lParam;
    return old;
}

int InvalidateRect(intptr_t hWnd, void *lpRect, int bErase) { return 1; }

intptr_t GetDesktopWindow(void) { desktop(); return DESKTOP; }

intptr_t GetWindow(intptr_t hWnd, uint32_t uCmd) {
    int i = index_of(hWnd);
    if (uCmd == GW_CHILD && hWnd == DESKTOP && count > 0) return DESKTOP + 1;
    if (uCmd == GW_HWNDNEXT && i >= 0 && i + 1 < count) return hWnd + 1;
    return 0;
}

int GetWindowLongA(intptr_t hWnd, int nIndex) { return 0; }

intptr_t GetParent(intptr_t hWnd) { return 0; }

int GetClassNameA(intptr_t hWnd, char *lpClassName, int nMaxCount) {
    if (nMaxCount > 0) lpClassName[0] = 0;
    return 0;
}

int GetWindowTextA(intptr_t hWnd, char *lpString, int nMaxCount) {
    int i = index_of(hWnd);
    if (nMaxCount <= 0) return 0;
    snprintf(lpString, nMaxCount, "%s", i < 0 ? "" : title[i]);
    return (int)strlen(lpString);
}

/* Stand-in for the Windows DLLs user32, ole32 and winmm, which Linux does not have.
   Built as libuser32.so, libole32.so and libwinmm.so beside the program; each call
   prints one line to stderr saying what it was given, and returns success. */
#include <stdio.h>

typedef struct {
    unsigned int ulFlags;
    void *hbm;
    const char *pszImage;
    unsigned int cchImageMax;
    int xOffsetPercent;
    int yOffsetPercent;
} LVBKIMAGEA;

#define LVM_SETBKIMAGEA 4164

long SendMessageA(void *hWnd, unsigned int msg, long wParam, long lParam)
{
    if (msg == LVM_SETBKIMAGEA) {
        const LVBKIMAGEA *image = (const LVBKIMAGEA *)lParam;
        fprintf(stderr, "user32 SendMessageA(%p, %u, %d, flags %u, image \"%s\", %d, %d)\n", hWnd, msg,
                (int)wParam, image->ulFlags, image->pszImage ? image->pszImage : "",
                image->xOffsetPercent, image->yOffsetPercent);
    } else {
        fprintf(stderr, "user32 SendMessageA(%p, %u, %d, %d)\n", hWnd, msg, (int)wParam, (int)lParam);
    }
    return 1;
}

int SetForegroundWindow(void *hWnd)
{
    fprintf(stderr, "user32 SetForegroundWindow(%p)\n", hWnd);
    return 1;
}

int CoInitialize(int reserved)
{
    fprintf(stderr, "ole32 CoInitialize(%d)\n", reserved);
    return 0;
}

int PlaySoundA(const char *name, int module, unsigned int flags)
{
    fprintf(stderr, "winmm PlaySoundA(\"%s\", %d, %u)\n", name ? name : "(null)", module, flags);
    return 1;
}

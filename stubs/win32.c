/* Stand-in for Windows' user32.dll and gdi32.dll, which these machines lack: only the seven
 * functions that src/Win32.vb declares. A device context is a record of the object selected into
 * it. UpdateLayeredWindow draws nothing, since drawing the layered window is the host's work.
 * Under Mono, Bitmap.GetHbitmap hands out a libgdiplus image, so DeleteObject disposes of it there. */
#include <stdlib.h>

typedef struct { void *selected; } DC;

int GdipDisposeImage(void *image);

void *GetDC(void *hwnd) { return calloc(1, sizeof(DC)); }

int ReleaseDC(void *hwnd, void *hdc) { free(hdc); return 1; }

void *CreateCompatibleDC(void *hdc) { return calloc(1, sizeof(DC)); }

int DeleteDC(void *hdc) { free(hdc); return 1; }

void *SelectObject(void *hdc, void *object)
{
    void *old = ((DC *)hdc)->selected;
    ((DC *)hdc)->selected = object;
    return old;
}

int DeleteObject(void *object) { return GdipDisposeImage(object) == 0; }

int UpdateLayeredWindow(void *hwnd, void *hdcDst, void *pptDst, void *psize, void *hdcSrc,
                        void *pprSrc, int crKey, void *pblend, int dwFlags)
{
    return 1;
}

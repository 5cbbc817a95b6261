/* Stand-in for the Windows user32 functions that 001_part's Form1 calls (GetWindowDC, ReleaseDC,
 * ReleaseCapture, SendMessage), so the program runs under Mono on Linux, where there is no user32.
 * GetWindowDC hands back a libgdiplus graphics on an offscreen bitmap, which Graphics.FromHdc
 * accepts; what is drawn there is not shown. ReleaseCapture and SendMessage do nothing: Mono's
 * window manager moves the window, not a WM_SYSCOMMAND sent here.
 * Build: make (libuser32.so and libUser32.so, found through LD_LIBRARY_PATH). */
#include <stdint.h>
#include <stddef.h>

extern int GdipCreateBitmapFromScan0(int width, int height, int stride, int format, void *scan0, void **bitmap);
extern int GdipGetImageGraphicsContext(void *image, void **graphics);
extern int GdipDeleteGraphics(void *graphics);

#define PIXEL_FORMAT_32BPP_ARGB 0x26200A

static void *offscreen;

void *GetWindowDC(void *hwnd)
{
    void *graphics = NULL;
    if (offscreen == NULL && GdipCreateBitmapFromScan0(2048, 64, 0, PIXEL_FORMAT_32BPP_ARGB, NULL, &offscreen) != 0)
        return NULL;
    if (GdipGetImageGraphicsContext(offscreen, &graphics) != 0)
        return NULL;
    return graphics;
}

int ReleaseDC(void *hwnd, void *hdc)
{
    if (hdc == NULL)
        return 0;
    GdipDeleteGraphics(hdc);
    return 1;
}

int ReleaseCapture(void)
{
    return 1;
}

int SendMessage(void *hwnd, int msg, int wparam, int lparam)
{
    return 0;
}

/*
 * Stand-in for user32.dll's GetDC and ReleaseDC, which Windows alone has. Form4 asks GetDC for the
 * screen's device context and hands that to Graphics.FromHdc, which under Mono's libgdiplus takes a GDI+ graphics
 * in its place: here the graphics of a 1x1 bitmap, which reports the display's DPI. The window
 * handle is not used, as Form4 asks only for the whole screen. GDI+ is already started by then,
 * by the form that calls it. The one context lives as long as the program, so ReleaseDC has nothing
 * to free and reports it released. Built into the program's folder as libuser32.dll.so, where Mono
 * looks for user32.dll.
 */
#include <stddef.h>

extern int GdipCreateBitmapFromScan0(int width, int height, int stride, int format, void *scan0, void **bitmap);
extern int GdipGetImageGraphicsContext(void *image, void **graphics);

#define PixelFormat32bppARGB 0x0026200A

void *GetDC(void *hwnd)
{
    static void *graphics;
    void *bitmap;

    (void) hwnd;
    if (graphics == NULL
        && GdipCreateBitmapFromScan0(1, 1, 0, PixelFormat32bppARGB, NULL, &bitmap) == 0)
        GdipGetImageGraphicsContext(bitmap, &graphics);
    return graphics;
}

int ReleaseDC(void *hwnd, void *hdc)
{
    (void) hwnd;
    (void) hdc;
    return 1;
}

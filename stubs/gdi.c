/* Stand-in for user32 GetDC/ReleaseDC and gdi32 BitBlt, which Mono lacks: copies a screen area
 * (XGetImage of the X root window) into the Graphics whose HDC libgdiplus hands out.
 * CPic.exe.config maps user32.dll and gdi32.dll here off Windows. */
#include <X11/Xlib.h>
#include <X11/Xutil.h>
#include <stdint.h>
#include <stdlib.h>
#include <unistd.h>

typedef int GpStatus;
GpStatus GdipReleaseDC(void *graphics, void *hdc);
GpStatus GdipGetDC(void *graphics, void **hdc);
GpStatus GdipCreateBitmapFromScan0(int w, int h, int stride, int format, uint8_t *scan0, void **bitmap);
GpStatus GdipDrawImageRectI(void *graphics, void *image, int x, int y, int w, int h);
GpStatus GdipDisposeImage(void *image);

#define PixelFormat32bppRGB 0x00022009

void *GetDC(void *hwnd)
{
    (void)hwnd;
    /* a window that was just hidden leaves the screen once the window manager unmaps its frame */
    usleep(200000);
    return XOpenDisplay(NULL);
}

void *ReleaseDC(void *hwnd, void *hdc)
{
    (void)hwnd;
    if (hdc)
        XCloseDisplay((Display *)hdc);
    return (void *)1;
}

/* hdcDest is the GpGraphics that Graphics.GetHdc marked busy; hdcSrc the display of GetDC. */
int BitBlt(void *hdcDest, int xDest, int yDest, int w, int h, void *hdcSrc, int xSrc, int ySrc, int rop)
{
    Display *dpy = (Display *)hdcSrc;
    void *bitmap = NULL, *hdc = NULL;
    XImage *img;
    uint8_t *pixels;
    int x, y, ok = 0;
    (void)rop;
    if (!dpy || w <= 0 || h <= 0)
        return 0;
    img = XGetImage(dpy, DefaultRootWindow(dpy), xSrc, ySrc, w, h, AllPlanes, ZPixmap);
    if (!img)
        return 0;
    pixels = malloc((size_t)w * h * 4);
    for (y = 0; y < h; y++)
        for (x = 0; x < w; x++)
            ((uint32_t *)pixels)[y * w + x] = (uint32_t)XGetPixel(img, x, y) | 0xff000000u;
    XDestroyImage(img);
    GdipReleaseDC(hdcDest, hdcDest);
    if (GdipCreateBitmapFromScan0(w, h, w * 4, PixelFormat32bppRGB, pixels, &bitmap) == 0) {
        ok = GdipDrawImageRectI(hdcDest, bitmap, xDest, yDest, w, h) == 0;
        GdipDisposeImage(bitmap);
    }
    GdipGetDC(hdcDest, &hdc);
    free(pixels);
    return ok;
}

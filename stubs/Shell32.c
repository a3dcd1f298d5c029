/*
 * Stand-in for ExtractIconEx from Windows' Shell32.dll, which Find the Icon calls.
 * Built as libShell32.so; Mono finds it for DllImport("Shell32.dll") through LD_LIBRARY_PATH.
 * It holds ICON_COUNT made-up icons, whatever file is named. Each icon is a 32x32 libgdiplus
 * bitmap (the HICON that Mono's Icon.FromHandle takes on Linux), drawn from its index: a
 * colour of its own, a border and the index's six bits as squares.
 */
#include <dlfcn.h>
#include <stddef.h>

#define ICON_COUNT 64
#define ICON_SIZE 32
#define PIXEL_FORMAT_32BPP_ARGB 0x26200A

typedef int (*CreateBitmapFn)(int width, int height, int stride, int format, unsigned char *scan0, void **bitmap);
typedef int (*SetPixelFn)(void *bitmap, int x, int y, unsigned int argb);

static unsigned int icon_pixel(int index, int x, int y)
{
    static const unsigned int colours[8] = {
        0xFFC0392B, 0xFF2980B9, 0xFF27AE60, 0xFF8E44AD, 0xFFD35400, 0xFF16A085, 0xFF2C3E50, 0xFFB7950B
    };
    unsigned int back = colours[index % 8];
    if (x < 2 || y < 2 || x >= ICON_SIZE - 2 || y >= ICON_SIZE - 2)
        return 0xFF000000;
    /* bits 0..5 of the index fill a 3x2 grid of squares inside the border */
    int cell_x = (x - 2) / 10, cell_y = (y - 2) / 14;
    int bit = cell_y * 3 + cell_x;
    if (cell_x < 3 && cell_y < 2 && (index >> bit) & 1 && (x - 2) % 10 > 1 && (y - 2) % 14 > 1)
        return 0xFFFFFF00;
    return back;
}

int ExtractIconEx(const char *file, int index, void **large, void **small, int count)
{
    (void)file;
    (void)small;
    if (index == -1)
        return ICON_COUNT;
    if (index < 0 || index >= ICON_COUNT || large == NULL || count < 1)
        return 0;

    void *gdiplus = dlopen("libgdiplus.so.0", RTLD_LAZY);
    if (gdiplus == NULL)
        return 0;
    CreateBitmapFn create = (CreateBitmapFn)dlsym(gdiplus, "GdipCreateBitmapFromScan0");
    SetPixelFn set_pixel = (SetPixelFn)dlsym(gdiplus, "GdipBitmapSetPixel");
    void *bitmap = NULL;
    if (create == NULL || set_pixel == NULL
        || create(ICON_SIZE, ICON_SIZE, 0, PIXEL_FORMAT_32BPP_ARGB, NULL, &bitmap) != 0)
        return 0;
    for (int y = 0; y < ICON_SIZE; y++)
        for (int x = 0; x < ICON_SIZE; x++)
            set_pixel(bitmap, x, y, icon_pixel(index, x, y));
    large[0] = bitmap;
    return 1;
}

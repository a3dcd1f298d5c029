/*
 * Stand-in for DestroyIcon from Windows' user32.dll, which Find the Icon calls on the icons that
 * ExtractIconEx gives. Built as libuser32.so; Mono finds it for Declare ... Lib "user32.dll"
 * through LD_LIBRARY_PATH. The icons of the Shell32 stand-in are libgdiplus bitmaps, so it
 * disposes the bitmap and returns nonzero on success, 0 for a null handle.
 */
#include <dlfcn.h>
#include <stddef.h>

typedef int (*DisposeImageFn)(void *image);

int DestroyIcon(void *icon)
{
    if (icon == NULL)
        return 0;
    void *gdiplus = dlopen("libgdiplus.so.0", RTLD_LAZY);
    if (gdiplus == NULL)
        return 0;
    DisposeImageFn dispose = (DisposeImageFn)dlsym(gdiplus, "GdipDisposeImage");
    return dispose != NULL && dispose(icon) == 0;
}

/* Stand-in for Windows' dwmapi.dll, the user32 window-long pair that Form1_Load calls and user32's
   DestroyIcon that convBMPtoICO calls; built into libdwmapi.so and libuser32.so beside the exe,
   where Mono finds them. */
#include <stdint.h>

/* Under Mono an icon handle from Bitmap.GetHicon is a libgdiplus image. */
int GdipDisposeImage(void *image);

int DestroyIcon(void *icon) { return GdipDisposeImage(icon) == 0; }

int DwmExtendFrameIntoClientArea(void *hwnd, void *margins) { return 0; }

static struct { intptr_t handle; int index; int value; } werte[256];
static int anzahl;

static int *platz(intptr_t handle, int index)
{
    for (int i = 0; i < anzahl; i++)
        if (werte[i].handle == handle && werte[i].index == index) return &werte[i].value;
    if (anzahl == 256) anzahl = 0;
    werte[anzahl].handle = handle;
    werte[anzahl].index = index;
    werte[anzahl].value = 0;
    return &werte[anzahl++].value;
}

int GetWindowLongA(intptr_t handle, int index) { return *platz(handle, index); }

int SetWindowLongA(intptr_t handle, int index, int value)
{
    int *p = platz(handle, index), alt = *p;
    *p = value;
    return alt;
}

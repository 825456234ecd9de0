/* Stand-in for Windows' dwmapi.dll (the desktop window manager), which Linux lacks: this machine
   has no window manager that composes glass, so the one function the form calls reports
   composition as off, as Windows does on a desktop without it. */
#include <stdint.h>

typedef struct {
    int32_t cxLeftWidth;
    int32_t cxRightWidth;
    int32_t cyTopHeight;
    int32_t cyBottomHeight;
} MARGINS;

#define DWM_E_COMPOSITIONDISABLED ((int32_t)0x80263001u)

int32_t DwmExtendFrameIntoClientArea(void *hWnd, const MARGINS *pMarInset)
{
    (void)hWnd;
    (void)pMarInset;
    return DWM_E_COMPOSITIONDISABLED;
}

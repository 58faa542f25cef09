/* Stand-in for Windows' user32.dll, which these machines lack (see README).
 * It exports SystemParametersInfoA alone and keeps the desktop wallpaper's path in memory:
 * SPI_SETDESKWALLPAPER sets it, SPI_GETDESKWALLPAPER reads it back. Built as libuser32.so. */
#include <stdio.h>

#define SPI_SETDESKWALLPAPER 20
#define SPI_GETDESKWALLPAPER 0x73

static char wallpaper[1024];

int SystemParametersInfoA(unsigned int uiAction, unsigned int uiParam, void *pvParam, unsigned int fWinIni)
{
    (void)fWinIni;
    if (uiAction == SPI_SETDESKWALLPAPER) {
        snprintf(wallpaper, sizeof wallpaper, "%s", pvParam ? (const char *)pvParam : "");
        return 1;
    }
    if (uiAction == SPI_GETDESKWALLPAPER && pvParam != NULL && uiParam > 0) {
        snprintf((char *)pvParam, uiParam, "%s", wallpaper);
        return 1;
    }
    return 0;
}

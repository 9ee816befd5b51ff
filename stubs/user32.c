/*
 * Stand-in for the Windows desktop shell's user32.dll, for running the program off Windows.
 * It is not the real library: it exports SystemParametersInfoA alone, and for
 * SPI_SETDESKWALLPAPER it records the wallpaper path as one line in $HOME/.wallpaper.
 */
#include <stdio.h>
#include <stdlib.h>

#define SPI_SETDESKWALLPAPER 20

int SystemParametersInfoA(unsigned int uAction, unsigned int uParam, void *lpvParam, unsigned int fuWinIni)
{
    char file[4096];
    const char *home = getenv("HOME");
    FILE *out;
    int written;

    if (uAction != SPI_SETDESKWALLPAPER || lpvParam == NULL || home == NULL)
        return 0;
    snprintf(file, sizeof file, "%s/.wallpaper", home);
    out = fopen(file, "w");
    if (out == NULL)
        return 0;
    written = fprintf(out, "%s\n", (const char *)lpvParam) >= 0;
    return fclose(out) == 0 && written;
}

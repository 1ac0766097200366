/* STAND-IN for the Windows DLL calls the program declares (user32.dll, Gdi32.dll, SHELL32.DLL),
 * mapped to this library by the dllmap lines in the program's App.config.
 * The screen is 96 DPI; special folders come from FLAGSCHOLAR_SPECIAL_FOLDER, by default
 * $HOME/.local/share/ (given with its trailing separator). */
#include <stdlib.h>
#include <string.h>
#include <stdio.h>

int SetProcessDPIAware(void) { return 1; }

void *CreateDC(const char *driver, const char *device, const char *output, void *mode) { return (void *)1; }

int GetDeviceCaps(void *dc, int index) { return (index == 88 || index == 90) ? 96 : 0; }

int DeleteDC(void *dc) { return 1; }

void *AddFontMemResourceEx(void *font, int size, void *reserved, int *fonts) {
    if (fonts) *fonts = 1;
    return (void *)1;
}
void *AddFontMemResourceExW(void *font, int size, void *reserved, int *fonts) {
    return AddFontMemResourceEx(font, size, reserved, fonts);
}

int SHGetSpecialFolderPathA(void *hwnd, char *path, int folder, int create) {
    const char *dir = getenv("FLAGSCHOLAR_SPECIAL_FOLDER");
    const char *home = getenv("HOME");
    if (dir && *dir) snprintf(path, 260, "%s", dir);
    else snprintf(path, 260, "%s/.local/share/", home ? home : "/tmp");
    return 1;
}

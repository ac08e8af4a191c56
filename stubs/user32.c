/* Stand-in for the Windows user32 library, which can't be had here: the four calls that the
   programs declare. There is no Windows foreground, so the window calls change nothing and
   GetForegroundWindow answers 0 (no foreground window); keybd_event writes each call to standard
   error, so that the Ctrl+V of the Copy-Paste method can be seen. */
#include <stdint.h>
#include <stdio.h>

int32_t GetForegroundWindow(void) { return 0; }

int32_t SetForegroundWindow(int32_t hWnd) { return 0; }

int32_t BringWindowToTop(int32_t hWnd) { return 0; }

int32_t keybd_event(uint8_t bVk, uint8_t bScan, int32_t dwFlags, int32_t dwExtraInfo)
{
    fprintf(stderr, "keybd_event: key %u %s\n", bVk, (dwFlags & 2) ? "up" : "down");
    return 0;
}

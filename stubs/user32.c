/*
 * Stand-in for the two functions of Windows' user32.dll that FrmTeclanteFlotante calls through
 * P/Invoke; Mono on Linux has no user32. Built into libuser32.so, which Mono loads for
 * "user32.dll" when this folder is on LD_LIBRARY_PATH. It moves no real key and no window:
 * keybd_event writes the key it was asked for to stderr, ShowWindow only reports success.
 */
#include <stdint.h>
#include <stdio.h>

#define KEYEVENTF_KEYUP 0x2

void keybd_event(uint8_t bVk, uint8_t bScan, uint32_t dwFlags, uintptr_t dwExtraInfo)
{
    fprintf(stderr, "keybd_event 0x%02X %s\n", bVk, (dwFlags & KEYEVENTF_KEYUP) ? "up" : "down");
    fflush(stderr);
}

int ShowWindow(void *hWnd, int nCmdShow)
{
    return 1;
}

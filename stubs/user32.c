/* Stand-in for the Windows user32 library, which this machine lacks: only the three functions
   that the program calls. Hotkey registration answers success; each key event goes to standard
   error as "keybd_event vk=0x.. down|up". */
#include <stdio.h>

int RegisterHotKey(void *hWnd, int id, int fsModifiers, int vk) { return 1; }

int UnregisterHotKey(void *hWnd, int id) { return 1; }

void keybd_event(unsigned char bVk, unsigned char bScan, int dwFlags, int dwExtraInfo)
{
    fprintf(stderr, "keybd_event vk=0x%02X %s\n", bVk, (dwFlags & 2) ? "up" : "down");
}

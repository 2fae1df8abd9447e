/* Stand-in for the four user32.dll functions that passwordlist.vb declares; Windows DLLs are not
   to be had. An X11 window has no Windows system menu, so there are no items to count or remove.
   The build makes it libuser32.so beside ZaldeLio.exe, where Mono looks for user32.dll. */
#include <stdint.h>

intptr_t GetSystemMenu(intptr_t hwnd, int bRevert) { return 0; }

int GetMenuItemCount(intptr_t hMenu) { return 0; }

int RemoveMenu(intptr_t hMenu, int nPosition, int wFlags) { return 0; }

intptr_t DrawMenuBar(intptr_t hwnd) { return 0; }

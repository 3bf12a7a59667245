/* Stand-in for the Windows DLL functions (user32, gdi32, kernel32) that the code Declares and a
   run reaches. There is no Windows here: these give the answers the callers need to run on.
   Built with gcc into libuser32.so and libkernel32.so (the names Mono probes beside an
   assembly); gdi32 is mapped onto libuser32.so by a dllmap in RadioComm.exe.config. */
#include <string.h>
#include <stdlib.h>

#define FIRST_MESSAGE_ID 0xC000
#define MAX_MESSAGES 1024
#define LOGPIXELSX 88
#define LOGPIXELSY 90

static char *registered[MAX_MESSAGES];
static int registered_count;

/* Same string, same id; a new string gets the next id from 0xC000 (compared without case). */
int RegisterWindowMessageA(const char *name)
{
    int i;
    if (name == NULL) return 0;
    for (i = 0; i < registered_count; i++)
        if (strcasecmp(registered[i], name) == 0) return FIRST_MESSAGE_ID + i;
    if (registered_count == MAX_MESSAGES) return 0;
    registered[registered_count] = strdup(name);
    return FIRST_MESSAGE_ID + registered_count++;
}

int GetDesktopWindow(void) { return 1; }
int GetDC(int hwnd) { return hwnd == 0 ? 1 : hwnd; }
int ReleaseDC(int hwnd, int hdc) { return 1; }

/* The screen here is a plain 96 DPI one. */
int GetDeviceCaps(int hdc, int index)
{
    if (index == LOGPIXELSX || index == LOGPIXELSY) return 96;
    return 0;
}

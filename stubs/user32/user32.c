/* Stand-in for GetLastInputInfo of Windows' user32.dll (used by cTask's idle check).
   tickCount is the time of the last keyboard or mouse input, taken from the X server's idle
   time (XScreenSaver extension): it keeps its value while no input comes and changes when
   input comes. Mono maps user32.dll to this library (dllmap in stt.exe.config). */
#include <time.h>
#include <X11/Xlib.h>
#include <X11/extensions/scrnsaver.h>

typedef struct { unsigned int structSize; unsigned int tickCount; } inputInfo;

static Display *dpy;
static XScreenSaverInfo *info;
static unsigned int last;

int GetLastInputInfo(inputInfo *p)
{
    struct timespec ts;
    unsigned int tick;

    if (!dpy && !(dpy = XOpenDisplay(NULL))) return 0;
    if (!info && !(info = XScreenSaverAllocInfo())) return 0;
    if (!XScreenSaverQueryInfo(dpy, DefaultRootWindow(dpy), info)) return 0;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    tick = (unsigned int)(ts.tv_sec * 1000 + ts.tv_nsec / 1000000) - (unsigned int)info->idle;
    /* the two clocks differ by a few ms from call to call: a small move is not new input */
    if ((int)(tick - last) > 250 || (int)(last - tick) > 250) last = tick;
    p->tickCount = last;
    return 1;
}

/* Stands in for the modem lines of a serial port on a pseudo-terminal, so that Mono's SerialPort can
 * open the fake scale (scale.py). Loaded with LD_PRELOAD: a pseudo-terminal refuses the modem-line
 * ioctls TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC (ENOTTY), which SerialPort.Open calls to set DTR and RTS;
 * this library keeps those lines itself and answers the calls as done. Every other ioctl, and these
 * on a real serial port, go to the C library unchanged. Built by start.sh with gcc. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

static int lines = TIOCM_DSR | TIOCM_CTS | TIOCM_CD;

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int r;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    r = real_ioctl(fd, request, arg);
    if (r == -1 && errno == ENOTTY && arg) {
        switch (request) {
        case TIOCMGET: *(int *)arg = lines; return 0;
        case TIOCMSET: lines = *(int *)arg; return 0;
        case TIOCMBIS: lines |= *(int *)arg; return 0;
        case TIOCMBIC: lines &= ~*(int *)arg; return 0;
        }
    }
    return r;
}

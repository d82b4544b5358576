/*
 * Stand-in for the modem lines of a USB serial adapter (LD_PRELOAD library).
 * Mono's SerialPort sets DTR and RTS when it opens a port; a pseudo-terminal refuses those
 * requests with ENOTTY. Where the real ioctl fails so, TIOCMGET, TIOCMSET, TIOCMBIS and
 * TIOCMBIC succeed here (TIOCMGET with no line set), so the program opens the pty that the
 * module stand-in answers on as it opens a serial adapter.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list ap;
    va_start(ap, request);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    int r = real_ioctl(fd, request, arg);
    if (r == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return r;
}

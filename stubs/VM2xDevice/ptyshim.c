/* Stand-in for a serial cable's modem lines (LD_PRELOAD shim for the VM2x stand-in device).
   Mono's SerialPort.Open/DTR/RTS call ioctl TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC; a pty answers
   ENOTTY/EINVAL. When one of these four fails that way, the line bits are kept here and 0 is returned.
   Build: gcc -shared -fPIC -o ptyshim.so ptyshim.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

static int lines = TIOCM_DTR | TIOCM_RTS | TIOCM_CTS | TIOCM_DSR | TIOCM_CD;

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, req);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real) real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int rc = real(fd, req, arg);
    if (rc == 0 || (errno != ENOTTY && errno != EINVAL)) return rc;
    int *bits = arg;
    switch (req) {
    case TIOCMGET: *bits = lines; return 0;
    case TIOCMSET: lines = *bits; return 0;
    case TIOCMBIS: lines |= *bits; return 0;
    case TIOCMBIC: lines &= ~*bits; return 0;
    }
    return rc;
}

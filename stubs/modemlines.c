/* Stands in for the modem lines (DTR, RTS, CTS, DSR, CD) of a real serial port.
   Preloaded (LD_PRELOAD) into the program's Mono process so that SerialPort can open the stand-in
   radio's pseudo-terminal: a pty refuses TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC, and only those
   refusals are answered here (with success, all lines low); every other call goes through. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, void *);
    va_list ap;
    va_start(ap, req);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r == -1 && (errno == ENOTTY || errno == EINVAL) &&
        (req == TIOCMGET || req == TIOCMSET || req == TIOCMBIS || req == TIOCMBIC)) {
        if (req == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return r;
}

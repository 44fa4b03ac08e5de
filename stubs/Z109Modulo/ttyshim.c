/* Part of the Z109 module stand-in (stubs/Z109Modulo): an LD_PRELOAD library for Mono's SerialPort.
   A pseudo-terminal refuses the modem-control ioctls (DTR/RTS) that SerialPort.Open always sends;
   this answers them with success, as a serial line with no modem lines would. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long req, ...)
{
    static int (*vera)(int, unsigned long, void *);
    va_list a;
    va_start(a, req);
    void *arg = va_arg(a, void *);
    va_end(a);
    if (!vera)
        vera = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    int r = vera(fd, req, arg);
    if (r == -1 && (errno == ENOTTY || errno == EINVAL) &&
        (req == TIOCMGET || req == TIOCMSET || req == TIOCMBIS || req == TIOCMBIC)) {
        if (req == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return r;
}

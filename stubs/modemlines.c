/* Stand-in for a serial port's modem lines (DTR, RTS, CTS...).
 * Preloaded (LD_PRELOAD) into the process that opens the port. A pseudo-terminal, which stands
 * in for the COM port here, has no modem lines and refuses TIOCMGET and TIOCMSET with ENOTTY,
 * so Mono's SerialPort.Open fails. Where the real call refuses them so, this answers as a port
 * with no lines raised: TIOCMGET gives 0, and both return 0. Every other call is passed on. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list args;
    void *arg;
    int result;

    va_start(args, request);
    arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY && (request == TIOCMGET || request == TIOCMSET)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}

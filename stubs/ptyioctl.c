/* Stand-in for a serial cable's modem-control lines, loaded with LD_PRELOAD.
 * The stand-in monitor is a pseudo-terminal, which has no such lines: it answers the
 * TIOCMGET, TIOCMSET, TIOCMBIS and TIOCMBIC ioctls with ENOTTY, and Mono's SerialPort.Open
 * then fails. Where the device answers ENOTTY to one of those, this reports success, with
 * no lines set. Build: gcc -shared -fPIC -o ptyioctl.so ptyioctl.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list args;
    void *arg;
    int result;

    va_start(args, request);
    arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}

/* Preloaded (LD_PRELOAD) beside the tank controller's stand-in, which is a pseudo-terminal.
 * Mono's SerialPort.Open sets the RTS line with the ioctls TIOCMGET and TIOCMSET, which a
 * pseudo-terminal lacks: this ioctl answers those two with success where the kernel says
 * ENOTTY, with no modem lines set, and passes all else on. */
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

/*
 * Stand-in helper for the robot stand-in, loaded into the program with LD_PRELOAD.
 *
 * Mono's SerialPort sets DTR and RTS with the TIOCMGET, TIOCMSET, TIOCMBIS and TIOCMBIC ioctls,
 * which a pseudo-terminal refuses, so opening the robot stand-in's terminal fails with
 * "Inappropriate ioctl for device". Where the real call fails, these four succeed (TIOCMGET
 * reports no lines set); every other call is passed on unchanged.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list args;
    va_start(args, request);
    void *arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int result = real_ioctl(fd, request, arg);
    if (result < 0 && (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET && arg)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}

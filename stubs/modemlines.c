/* Stand-in glue, not part of the program: an LD_PRELOAD library for the stand-in radio's serial line.
 * A Linux pseudo-terminal has no modem lines, so the ioctls that Mono's SerialPort.Open uses to set
 * DTR and RTS fail there with ENOTTY. Where the real call fails so, this lets just those modem-line
 * ioctls succeed (TIOCMGET reports no line set); every other call goes to libc unchanged.
 * Built by CivRadio.vbproj: gcc -shared -fPIC -o modemlines.so modemlines.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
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
    if (result == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}

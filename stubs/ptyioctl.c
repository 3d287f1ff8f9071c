/*
 * Stand-in shim for the serial link under Mono, not part of the program.
 *
 * Loaded with LD_PRELOAD, it lets Mono's SerialPort open a pseudo-terminal (the socat pty of the
 * transmitter stand-in or of the tests). This kernel answers the modem-line requests TIOCMGET,
 * TIOCMSET, TIOCMBIS and TIOCMBIC on a pty with ENOTTY, and Mono forgives only EINVAL, so Open
 * fails with "Inappropriate ioctl for device". For those four requests, and only when the real
 * call fails with ENOTTY, this returns success (TIOCMGET reports no modem lines). Every other call
 * goes to the real ioctl unchanged.
 *
 * Build: gcc -shared -fPIC -o stubs/ptyioctl.so stubs/ptyioctl.c -ldl
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <stddef.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list args;
    void *argument;
    int result;

    va_start(args, request);
    argument = va_arg(args, void *);
    va_end(args);
    if (real_ioctl == NULL)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, argument);
    if (result == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET && argument != NULL)
            *(int *)argument = 0;
        return 0;
    }
    return result;
}

/*
 * Stand-in help for the radio's serial line: a pty made by socat refuses the modem-line ioctls
 * (RTS, DTR) that Mono's SerialPort.Open sets. Loaded with LD_PRELOAD, this answers TIOCMBIS,
 * TIOCMBIC, TIOCMGET and TIOCMSET with success when the device refuses them; every other call
 * goes to the real ioctl.
 * Build: gcc -shared -fPIC -o libptyshim.so ptyshim.c -ldl
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...) {
    static int (*real)(int, unsigned long, void *);
    va_list ap;
    va_start(ap, request);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real) real = dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, request, arg);
    if (r < 0 && (request == TIOCMBIS || request == TIOCMBIC || request == TIOCMGET || request == TIOCMSET)) {
        if (request == TIOCMGET) *(int *)arg = 0;
        return 0;
    }
    return r;
}

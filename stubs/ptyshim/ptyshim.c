/* Stand-in for the modem-control lines of a real serial port: an LD_PRELOAD shim for Mono on a
 * pseudo-terminal. The kernel answers ENOTTY to the modem-line ioctls on a pty, and Mono's
 * SerialPort.Open then fails with "Inappropriate ioctl for device". Where the device answers
 * ENOTTY, TIOCMGET reports no lines set and TIOCMSET, TIOCMBIS and TIOCMBIC succeed; every other
 * call goes to libc unchanged. Build: gcc -shared -fPIC -o ptyshim.so ptyshim.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real)(int, unsigned long, void *);
    va_list ap;
    void *arg;
    int r;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    r = real(fd, request, arg);
    if (r == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return r;
}

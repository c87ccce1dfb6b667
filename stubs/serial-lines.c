/* Stand-in for the modem lines of a real serial port, for the GPS receiver stand-in
 * (gps-receiver), whose pseudo-terminal has none. Mono's SerialPort.Open sets RTS and DTR,
 * and a pty answers those ioctls with ENOTTY, so the port would not open. Preloaded into the
 * program's Mono process, this answers TIOCMGET, TIOCMSET, TIOCMBIS and TIOCMBIC on such a
 * terminal as a serial line would (success, and TIOCMGET reports every line low) and passes
 * every other call through unchanged.
 * Build: gcc -shared -fPIC -o serial-lines.so serial-lines.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <unistd.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int rc;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    rc = real_ioctl(fd, request, arg);
    if (rc == -1 && errno == ENOTTY && isatty(fd) && (request == TIOCMGET || request == TIOCMSET ||
                                        request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return rc;
}

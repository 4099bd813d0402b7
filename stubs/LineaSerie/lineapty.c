/* Stand-in for the modem-control lines of the WELDETOR station's serial cable (line-control part
 * of the station stand-in). A pty made by socat has no modem lines, so Mono's SerialPort.Open,
 * which always sets DTR and RTS, fails with "Inappropriate ioctl for device". Loaded with
 * LD_PRELOAD into the program's own process only, it answers TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC
 * on a pty as a line without modem signals; every other ioctl goes to the C library.
 * Built by the start script: gcc -shared -fPIC -o lineapty.so lineapty.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <stdlib.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...) = NULL;
    va_list ap;
    void *arg;
    int r;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (real_ioctl == NULL)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    r = real_ioctl(fd, request, arg);
    if (r == -1 && (errno == ENOTTY || errno == EINVAL) &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET && arg != NULL)
            *(int *)arg = 0; /* ninguna senal de modem */
        errno = 0;
        return 0;
    }
    return r;
}

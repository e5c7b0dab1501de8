/* Stands in for the modem control lines of a serial cable on a pseudo-terminal (such as the one
 * stubs/bootloader makes). A pty has no RTS/DTR/CTS/DSR lines, so Linux refuses the TIOCM ioctls on
 * it and Mono's SerialPort cannot open it with DTR or RTS set or read CtsHolding. Preloaded into
 * the program (LD_PRELOAD=libmodemlines.so), this answers those ioctls for a pty: the lines the
 * program raises are kept per descriptor, and the far end's CTS, DSR and CD read as raised (the
 * board is there and ready). Every other ioctl, and every real serial port, is left to the C
 * library. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

#define MAX_FD 4096
static int lines[MAX_FD];

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list ap;
    void *arg;
    int result, *value;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");

    result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY && fd >= 0 && fd < MAX_FD && isatty(fd)) {
        value = arg;
        switch (request) {
        case TIOCMGET: *value = lines[fd] | TIOCM_CTS | TIOCM_DSR | TIOCM_CD; return 0;
        case TIOCMSET: lines[fd] = *value; return 0;
        case TIOCMBIS: lines[fd] |= *value; return 0;
        case TIOCMBIC: lines[fd] &= ~*value; return 0;
        }
        errno = ENOTTY;
    }
    return result;
}

/* Native shim (LD_PRELOAD) standing in for a USB serial device's modem lines on a pseudo-terminal.
 * Mono's SerialPort sets and reads RTS/DTR with TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC, which a pty
 * answers with ENOTTY, so Open throws. Where the real ioctl says ENOTTY on a terminal, this answers
 * as a USB serial device would: the lines are kept per process and DSR, CTS and CD read as set.
 * Build: gcc -shared -fPIC -o libmodemlines.so modemlines.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <unistd.h>

static int lines = TIOCM_DSR | TIOCM_CTS | TIOCM_CD;

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, request);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int result = real_ioctl(fd, request, arg);
    if (result != -1 || errno != ENOTTY || !isatty(fd))
        return result;
    int *bits = (int *)arg;
    switch (request) {
    case TIOCMGET: *bits = lines; return 0;
    case TIOCMSET: lines = *bits | TIOCM_DSR | TIOCM_CTS | TIOCM_CD; return 0;
    case TIOCMBIS: lines |= *bits; return 0;
    case TIOCMBIC: lines &= ~*bits | TIOCM_DSR | TIOCM_CTS | TIOCM_CD; return 0;
    }
    errno = ENOTTY;
    return -1;
}

/*
 * Stand-in for the modem lines of a serial device, for trying 001's serial connection here.
 * The sensor stand-in's serial side is a pseudo-terminal made by socat, and a pseudo-terminal
 * has no modem lines: the kernel answers ENOTTY to TIOCMGET and TIOCMSET, and Mono's SerialPort
 * then fails to open it. Preloaded into the program (LD_PRELOAD), this answers those requests
 * for such a terminal from one set of lines kept here; every other ioctl goes through unchanged.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

static int lines = TIOCM_DSR | TIOCM_CTS | TIOCM_CD;

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real)(int, unsigned long, void *);
    va_list args;
    int *arg;
    int result;

    va_start(args, request);
    arg = va_arg(args, int *);
    va_end(args);
    if (!real)
        real = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    result = real(fd, request, arg);
    if (result == -1 && errno == ENOTTY) {
        switch (request) {
        case TIOCMGET: *arg = lines; return 0;
        case TIOCMSET: lines = *arg; return 0;
        case TIOCMBIS: lines |= *arg; return 0;
        case TIOCMBIC: lines &= ~*arg; return 0;
        }
    }
    return result;
}

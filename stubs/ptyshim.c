/* Stand-in for the modem lines of a USB serial adapter: a preload library for Mono.
 * A pseudo-terminal has no modem lines, so TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC fail on it with
 * ENOTTY and Mono's SerialPort.Open gives up. Here they succeed, keeping the line bits in a
 * variable; every other request goes to the real ioctl. It also ends a read still waiting on a
 * closed port, as Windows does: a poll() with no time limit on one terminal waits in 100 ms slices
 * and fails with EBADF once a terminal was closed since it began. Built and preloaded by
 * start.sh and tests/run. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <poll.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <unistd.h>

static int modem_lines;
static volatile int terminal_closes;

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list args;
    va_start(args, request);
    int *bits = va_arg(args, int *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int result = real_ioctl(fd, request, bits);
    if (result != -1 || errno != ENOTTY)
        return result;
    switch (request) {
    case TIOCMGET: *bits = modem_lines; return 0;
    case TIOCMSET: modem_lines = *bits; return 0;
    case TIOCMBIS: modem_lines |= *bits; return 0;
    case TIOCMBIC: modem_lines &= ~*bits; return 0;
    }
    return result;
}

int close(int fd)
{
    static int (*real_close)(int);
    if (!real_close)
        real_close = (int (*)(int))dlsym(RTLD_NEXT, "close");
    if (isatty(fd))
        __sync_fetch_and_add(&terminal_closes, 1);
    return real_close(fd);
}

int poll(struct pollfd *fds, nfds_t nfds, int timeout)
{
    static int (*real_poll)(struct pollfd *, nfds_t, int);
    if (!real_poll)
        real_poll = (int (*)(struct pollfd *, nfds_t, int))dlsym(RTLD_NEXT, "poll");
    if (nfds != 1 || timeout >= 0 || !isatty(fds[0].fd))
        return real_poll(fds, nfds, timeout);
    int closes = terminal_closes;
    for (;;) {
        int result = real_poll(fds, nfds, 100);
        if (terminal_closes != closes) {
            fds[0].revents = 0;
            errno = EBADF;
            return -1;
        }
        if (result != 0)
            return result;
    }
}

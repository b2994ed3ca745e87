/* Board stand-in, part 1 of 2: a library preloaded (LD_PRELOAD) into the program while it runs.
 * Built and preloaded by board.sh beside it.
 * - A pseudo-terminal has no modem lines, so the ioctls that read or set them (TIOCMGET, TIOCMSET,
 *   TIOCMBIS, TIOCMBIC) fail there, and SerialPort.Open fails with them. Here those four calls
 *   succeed where they fail with ENOTTY or EINVAL, as on a port whose lines are all low.
 * - Mono's ReadExisting polls for input with the port's read timeout, infinite by default, even
 *   when it reads nothing, so with nothing waiting it never returns. A poll that would wait forever
 *   for input on the stand-in's port (BOARD_PORT) is answered at once, so that a read of nothing
 *   returns nothing, as on Windows.
 * Every other ioctl and poll goes through unchanged. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <limits.h>
#include <poll.h>
#include <stdarg.h>
#include <stdlib.h>
#include <string.h>
#include <sys/ioctl.h>
#include <unistd.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list args;
    void *arg;
    int result;

    va_start(args, request);
    arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, arg);
    if (result == -1 && (errno == ENOTTY || errno == EINVAL)) {
        switch (request) {
        case TIOCMGET:
            *(int *)arg = 0;
            return 0;
        case TIOCMSET:
        case TIOCMBIS:
        case TIOCMBIC:
            return 0;
        }
    }
    return result;
}

int poll(struct pollfd *fds, nfds_t nfds, int timeout)
{
    static int (*real_poll)(struct pollfd *, nfds_t, int);
    static char board_port[PATH_MAX];
    const char *name;

    if (!real_poll) {
        real_poll = (int (*)(struct pollfd *, nfds_t, int))dlsym(RTLD_NEXT, "poll");
        if (!getenv("BOARD_PORT") || !realpath(getenv("BOARD_PORT"), board_port))
            board_port[0] = '\0';
    }
    if (nfds == 1 && timeout < 0 && fds[0].events == POLLIN && board_port[0]
        && (name = ttyname(fds[0].fd)) && strcmp(name, board_port) == 0) {
        fds[0].revents = POLLIN;
        return 1;
    }
    return real_poll(fds, nfds, timeout);
}

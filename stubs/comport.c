/* Stand-in for the COM port under Mono, preloaded into the program (LD_PRELOAD).
 *
 * Mono's SerialPort, opened on a pseudo-terminal (the link COMn made by socat), fails in Open
 * because it reads the modem lines, which a pseudo-terminal lacks, and its ReadExisting waits
 * ReadTimeout and throws when nothing has been received, where .NET returns "" at once.
 * On a pseudo-terminal only, this library makes the modem-line ioctls succeed with no line set,
 * and answers a poll for input that finds nothing at once as readable, so that the empty read
 * returns "". Every other descriptor goes straight to the C library.
 *
 * Build: gcc -shared -fPIC -o libcomport.so comport.c -ldl
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <poll.h>
#include <stdarg.h>
#include <stdio.h>
#include <string.h>
#include <sys/ioctl.h>
#include <unistd.h>

static int is_pty(int fd)
{
    char link[64], path[256];
    ssize_t n;

    if (fd <= 2)
        return 0;
    snprintf(link, sizeof link, "/proc/self/fd/%d", fd);
    n = readlink(link, path, sizeof path - 1);
    if (n <= 0)
        return 0;
    path[n] = '\0';
    return strncmp(path, "/dev/pts/", 9) == 0;
}

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    if ((request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC) && is_pty(fd)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return real_ioctl(fd, request, arg);
}

int poll(struct pollfd *fds, nfds_t nfds, int timeout)
{
    static int (*real_poll)(struct pollfd *, nfds_t, int);
    int n;

    if (!real_poll)
        real_poll = (int (*)(struct pollfd *, nfds_t, int))dlsym(RTLD_NEXT, "poll");
    if (nfds != 1 || timeout == 0 || !(fds[0].events & POLLIN) || !is_pty(fds[0].fd))
        return real_poll(fds, nfds, timeout);
    n = real_poll(fds, 1, 0);
    if (n == 0) {
        fds[0].revents = POLLIN;
        n = 1;
    }
    return n;
}

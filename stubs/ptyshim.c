/* Stand-in for a real serial driver's line handling, LD_PRELOAD'ed into the Mono process that
 * opens the controller stand-in's pseudo-terminal (the program and the tests, nothing else).
 * The one piece not in VB: no VB code can interpose native calls. A real serial driver accepts
 * the modem-line ioctls (DTR/RTS) and even parity; a pseudo-terminal refuses them (ENOTTY,
 * EINVAL), so here those refusals are reported as success. Build: gcc -shared -fPIC -o ptyshim.so ptyshim.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <string.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

static int is_pty(int fd)
{
    const char *n = ttyname(fd);
    return n && strncmp(n, "/dev/pts/", 9) == 0;
}

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, void *);
    va_list ap;
    va_start(ap, req);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real) real = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r < 0 && errno == ENOTTY && is_pty(fd) &&
        (req == TIOCMGET || req == TIOCMSET || req == TIOCMBIS || req == TIOCMBIC)) {
        if (req == TIOCMGET) *(int *)arg = 0;
        return 0;
    }
    return r;
}

int tcsetattr(int fd, int act, const struct termios *t)
{
    static int (*real)(int, int, const struct termios *);
    if (!real) real = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");
    int r = real(fd, act, t);
    if (r < 0 && errno == EINVAL && is_pty(fd)) return 0;
    return r;
}

/* Stands in for a serial port's hardware on a pseudo-terminal (LD_PRELOAD).
 * A pty refuses what SerialPort.Open sets: tcsetattr fails with EINVAL on even parity, and the
 * modem-line ioctls (TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC, for DTR/RTS) fail with ENOTTY.
 * Here tcsetattr retries without parity and tcgetattr reports back the c_cflag that was set;
 * the modem lines are kept per descriptor. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>
#include <unistd.h>

#define MAXFD 4096
static tcflag_t cflag_set[MAXFD];
static char cflag_valid[MAXFD];
static int modem_lines[MAXFD];

int tcsetattr(int fd, int action, const struct termios *t)
{
    static int (*real)(int, int, const struct termios *);
    if (!real) real = dlsym(RTLD_NEXT, "tcsetattr");
    int r = real(fd, action, t);
    if (r != 0 && errno == EINVAL) {
        struct termios plain = *t;
        plain.c_cflag &= ~(PARENB | PARODD);
        r = real(fd, action, &plain);
    }
    if (r == 0 && fd >= 0 && fd < MAXFD) { cflag_set[fd] = t->c_cflag; cflag_valid[fd] = 1; }
    return r;
}

int tcgetattr(int fd, struct termios *t)
{
    static int (*real)(int, struct termios *);
    if (!real) real = dlsym(RTLD_NEXT, "tcgetattr");
    int r = real(fd, t);
    if (r == 0 && fd >= 0 && fd < MAXFD && cflag_valid[fd]) t->c_cflag = cflag_set[fd];
    return r;
}

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real)(int, unsigned long, ...);
    if (!real) real = dlsym(RTLD_NEXT, "ioctl");
    va_list ap;
    va_start(ap, request);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    int r = real(fd, request, arg);
    if (r != 0 && (errno == ENOTTY || errno == EINVAL) && fd >= 0 && fd < MAXFD) {
        int *bits = arg;
        switch (request) {
        case TIOCMGET: *bits = modem_lines[fd]; return 0;
        case TIOCMSET: modem_lines[fd] = *bits; return 0;
        case TIOCMBIS: modem_lines[fd] |= *bits; return 0;
        case TIOCMBIC: modem_lines[fd] &= ~*bits; return 0;
        }
    }
    return r;
}

int close(int fd)
{
    static int (*real)(int);
    if (!real) real = dlsym(RTLD_NEXT, "close");
    if (fd >= 0 && fd < MAXFD) { cflag_valid[fd] = 0; modem_lines[fd] = 0; }
    return real(fd);
}

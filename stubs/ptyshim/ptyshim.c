/*
 * ptyshim.c - LD_PRELOAD shim so that Mono's SerialPort can open a pseudo-terminal (pty),
 * for tests and tries of rs485 against the Modbus sensor stand-in on a socat pty pair.
 *
 * Mono's native helper (libMonoPosixHelper.so) sets DTR and RTS with the modem-line ioctls
 * TIOCMGET / TIOCMSET / TIOCMBIS / TIOCMBIC while SerialPort.Open runs. A pty has no modem
 * lines and refuses them with ENOTTY ("Inappropriate ioctl for device"), so Open throws.
 * This library overrides ioctl(): when one of those four requests fails with ENOTTY or
 * EINVAL on a pty, it answers success instead (TIOCMGET reports DTR/RTS as last set, plus
 * CTS, DSR and CD on). Every other ioctl, and those four on a real serial port, pass through
 * unchanged.
 *
 * Build:  gcc -shared -fPIC -O2 -o ptyshim.so ptyshim.c -ldl      (or: sh build.sh)
 * Use:    LD_PRELOAD=/path/to/ptyshim.so mono program.exe
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <stdio.h>
#include <string.h>
#include <sys/ioctl.h>
#include <unistd.h>

typedef int (*ioctl_fn)(int, unsigned long, ...);

/* Modem lines as the program last set them; one copy for all ptys is enough here. */
static int mirror = TIOCM_DTR | TIOCM_RTS;

static int is_pty(int fd)
{
    char link[64], target[256];
    ssize_t n;
    snprintf(link, sizeof link, "/proc/self/fd/%d", fd);
    n = readlink(link, target, sizeof target - 1);
    if (n <= 0)
        return 0;
    target[n] = '\0';
    return strncmp(target, "/dev/pts/", 9) == 0 || strcmp(target, "/dev/ptmx") == 0;
}

int ioctl(int fd, unsigned long request, ...)
{
    static ioctl_fn real_ioctl;
    va_list ap;
    void *arg;
    int rc, saved, before = errno;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);

    if (!real_ioctl)
        real_ioctl = (ioctl_fn)dlsym(RTLD_NEXT, "ioctl");

    rc = real_ioctl(fd, request, arg);
    if (rc == 0 || (errno != ENOTTY && errno != EINVAL))
        return rc;
    if (request != TIOCMGET && request != TIOCMSET && request != TIOCMBIS && request != TIOCMBIC)
        return rc;
    saved = errno;
    if (!is_pty(fd)) {
        errno = saved;
        return rc;
    }

    switch (request) {
    case TIOCMGET:
        if (arg)
            *(int *)arg = mirror | TIOCM_CTS | TIOCM_DSR | TIOCM_CD;
        break;
    case TIOCMSET:
        if (arg)
            mirror = *(int *)arg & (TIOCM_DTR | TIOCM_RTS);
        break;
    case TIOCMBIS:
        if (arg)
            mirror |= *(int *)arg & (TIOCM_DTR | TIOCM_RTS);
        break;
    case TIOCMBIC:
        if (arg)
            mirror &= ~(*(int *)arg & (TIOCM_DTR | TIOCM_RTS));
        break;
    }
    errno = before;
    return 0;
}

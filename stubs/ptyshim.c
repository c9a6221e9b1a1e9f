/* Stand-in for the modem-control lines of a serial port, for runs on a pty (socat pty pair).
 * Mono's SerialPort sets DTR/RTS and reads CD with ioctl TIOCMGET/TIOCMSET/TIOCMBIS/TIOCMBIC, which
 * a pty refuses ("Inappropriate ioctl for device"). Loaded with LD_PRELOAD, this shim lets those
 * four requests succeed on a pty, reporting no modem line set; every other call goes to the real
 * ioctl unchanged.
 * Build (with the registry stand-in stubs/advapi32.c, see there):
 *   gcc -shared -fPIC -Wl,-soname,Advapi32.dll -o stubs/ptyshim.so stubs/ptyshim.c stubs/advapi32.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <stdio.h>
#include <string.h>
#include <sys/ioctl.h>
#include <unistd.h>

static int is_pty(int fd)
{
    char path[64], target[256];
    ssize_t n;
    snprintf(path, sizeof path, "/proc/self/fd/%d", fd);
    n = readlink(path, target, sizeof target - 1);
    if (n <= 0)
        return 0;
    target[n] = 0;
    return strncmp(target, "/dev/pts/", 9) == 0 || strcmp(target, "/dev/ptmx") == 0;
}

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list ap;
    void *arg;
    int r;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    r = real_ioctl(fd, request, arg);
    if (r == -1 && (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)
        && is_pty(fd)) {
        if (request == TIOCMGET && arg)
            *(int *)arg = 0;
        errno = 0;
        return 0;
    }
    return r;
}

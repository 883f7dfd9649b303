/*
 * ptyioctl: an LD_PRELOAD shim so that Mono's SerialPort can open a pseudo-terminal
 * (for example one end of a socat pty pair) with DtrEnable or RtsEnable set.
 *
 * A pty has no modem lines, so TIOCMGET, TIOCMSET, TIOCMBIS and TIOCMBIC fail there with
 * ENOTTY, and Mono turns that into IOException "Inappropriate ioctl for device". This shim
 * passes every ioctl to the real one; only when one of those four fails with ENOTTY does it
 * report success instead (TIOCMGET gives DTR, RTS, CTS, DSR and CD set).
 *
 * Build:  gcc -shared -fPIC -O2 -o stubs/ptyioctl/libptyioctl.so stubs/ptyioctl/ptyioctl.c -ldl
 * Use:    LD_PRELOAD=$PWD/stubs/ptyioctl/libptyioctl.so mono XTC601.exe
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

typedef int (*ioctl_fn)(int, unsigned long, ...);

int ioctl(int fd, unsigned long request, ...)
{
    static ioctl_fn real_ioctl;
    va_list ap;
    void *arg;
    int ret;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);

    if (!real_ioctl)
        real_ioctl = (ioctl_fn)dlsym(RTLD_NEXT, "ioctl");

    ret = real_ioctl(fd, request, arg);
    if (ret == -1 && errno == ENOTTY) {
        switch (request) {
        case TIOCMGET:
            if (arg)
                *(int *)arg = TIOCM_DTR | TIOCM_RTS | TIOCM_CTS | TIOCM_DSR | TIOCM_CD;
            return 0;
        case TIOCMSET:
        case TIOCMBIS:
        case TIOCMBIC:
            return 0;
        }
    }
    return ret;
}

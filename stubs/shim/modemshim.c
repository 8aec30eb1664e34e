/*
 * modemshim.c - LD_PRELOAD stand-in for the modem-control lines (DTR, RTS, DSR, CTS, CD)
 * of a real serial port.
 *
 * Mono's SerialPort.Open sets and reads the modem lines with ioctl TIOCMGET/TIOCMSET/
 * TIOCMBIS/TIOCMBIC. A pseudo-terminal (such as the socat pairs that stand in for the
 * screwdriver controller and the torque meter) has no modem lines, so those calls fail with
 * "Inappropriate ioctl for device" and Open throws. This library wraps ioctl: it calls the
 * real one, and only when one of those four requests fails with ENOTTY or EINVAL (the answer
 * of a device without modem lines) it reports success instead; TIOCMGET then reads back
 * DSR|CTS|CD, as from a connected device. Every other call is passed through unchanged.
 *
 * Build: gcc -shared -fPIC -o modemshim.so modemshim.c -ldl
 * Use:   LD_PRELOAD=/work/main/stubs/shim/modemshim.so mono Program.exe
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

typedef int (*ioctl_fn)(int, unsigned long, void *);

int ioctl(int fd, unsigned long request, ...)
{
    static ioctl_fn real_ioctl;
    va_list ap;
    void *arg;
    int rc, saved_errno;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);

    if (!real_ioctl)
        real_ioctl = (ioctl_fn)dlsym(RTLD_NEXT, "ioctl");

    saved_errno = errno;
    rc = real_ioctl(fd, request, arg);
    if (rc == -1 && (errno == ENOTTY || errno == EINVAL) &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET && arg)
            *(int *)arg = TIOCM_DSR | TIOCM_CTS | TIOCM_CD;
        errno = saved_errno;
        return 0;
    }
    return rc;
}

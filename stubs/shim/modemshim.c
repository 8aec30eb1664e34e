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
 * It also stands in for a Windows serial read of "what is waiting": in a process started with
 * SERIAL_READ_NOWAIT=1 (the program's, not the bench's), a wait for input on a serial port
 * (poll for POLLIN on one terminal) answers at once as ready. Mono's SerialPort.ReadExisting
 * with nothing waiting then returns "" as on Windows, instead of waiting ReadTimeout and
 * throwing TimeoutException; reads the program makes after BytesToRead > 0 are unchanged.
 *
 * Build: gcc -shared -fPIC -o modemshim.so modemshim.c -ldl
 * Use:   LD_PRELOAD=/work/main/stubs/shim/modemshim.so mono Program.exe
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <poll.h>
#include <stdarg.h>
#include <stdlib.h>
#include <sys/ioctl.h>
#include <unistd.h>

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

typedef int (*poll_fn)(struct pollfd *, nfds_t, int);

int poll(struct pollfd *fds, nfds_t nfds, int timeout)
{
    static poll_fn real_poll;
    const char *nowait = getenv("SERIAL_READ_NOWAIT");

    if (!real_poll)
        real_poll = (poll_fn)dlsym(RTLD_NEXT, "poll");
    if (nowait && *nowait == '1' && nfds == 1 && fds[0].fd > 2 &&
        fds[0].events == POLLIN && isatty(fds[0].fd)) {
        fds[0].revents = POLLIN;
        return 1;
    }
    return real_poll(fds, nfds, timeout);
}

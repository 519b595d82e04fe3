/* Stand-in for a USB serial adapter's modem lines, part of the box stand-in.
 * Mono's SerialPort.Open asks the line's modem signals (TIOCMGET), which the pseudo-terminal that
 * stands in for the box's port has none of, so Open fails with ENOTTY. Loaded with LD_PRELOAD, this
 * ioctl() calls the real one and, only where that fails with ENOTTY for a modem-line request,
 * answers 0: no signals set, and setting them is accepted.
 * An adapter also hands written bytes to the line at once, so an output flush (SerialPort's
 * DiscardOutBuffer) finds nothing left to drop; on the pseudo-terminal they wait until socat reads
 * them, so tcflush first lets them go (tcdrain) before it flushes. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <termios.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list ap;
    void *arg;
    int result;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY &&
        (request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        errno = 0;
        return 0;
    }
    return result;
}

int tcflush(int fd, int queue_selector)
{
    static int (*real_tcflush)(int, int);

    if (!real_tcflush)
        real_tcflush = (int (*)(int, int))dlsym(RTLD_NEXT, "tcflush");
    if (queue_selector == TCOFLUSH || queue_selector == TCIOFLUSH)
        tcdrain(fd);
    return real_tcflush(fd, queue_selector);
}

/* Stand-in part: the radio's serial line is played here by a pseudo-terminal (see radio.sh), and
 * a pseudo-terminal has no modem lines. Mono's SerialPort sets DTR and RTS when it opens a port
 * and reads the lines with TIOCMGET, which a pseudo-terminal refuses with ENOTTY, so Open fails.
 * Loaded with LD_PRELOAD, this library lets the real ioctl run first and, only where it fails
 * with ENOTTY on one of the four modem-line requests, answers as a port whose lines are all low.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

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
    if (result == -1 && errno == ENOTTY) {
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

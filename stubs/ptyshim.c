/* Stand-in for what a real serial port has and a pseudo-terminal lacks, loaded with LD_PRELOAD
 * by stubs/start and tests/run. Mono's SerialPort.Open reads and sets the modem lines (TIOCMGET,
 * TIOCMSET); a pseudo-terminal refuses both with ENOTTY, and the port would not open. Every ioctl
 * goes to the real one; only those two, where they fail so, answer "no lines set" and success. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <stddef.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list args;
    void *arg;
    int result;

    va_start(args, request);
    arg = va_arg(args, void *);
    va_end(args);
    if (real_ioctl == NULL)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    result = real_ioctl(fd, request, arg);
    if (result == -1 && errno == ENOTTY && (request == TIOCMGET || request == TIOCMSET)) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return result;
}

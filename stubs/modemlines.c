/* Stand-in for a serial adapter's modem lines and character size, preloaded with LD_PRELOAD.
   A pseudo-terminal has no modem lines, so the kernel refuses TIOCMGET and TIOCMSET there and
   Mono's SerialPort.Open fails; this answers them as a line would. A pseudo-terminal also keeps
   8 data bits, so glibc's tcsetattr reports EINVAL for 7 after the kernel took the call; this
   answers that call as done. Every other call is passed on unchanged. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>
#include <sys/stat.h>
#include <sys/sysmacros.h>
#include <termios.h>

static int lines;

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap;
    va_start(ap, request);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!real)
        real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int result = real(fd, request, arg);
    if (result == -1 && errno == ENOTTY && (request == TIOCMGET || request == TIOCMSET)) {
        if (request == TIOCMGET)
            *(int *)arg = lines;
        else
            lines = *(int *)arg;
        return 0;
    }
    return result;
}

int tcsetattr(int fd, int when, const struct termios *settings)
{
    static int (*real)(int, int, const struct termios *);
    struct stat st;
    if (!real)
        real = (int (*)(int, int, const struct termios *))dlsym(RTLD_NEXT, "tcsetattr");
    int result = real(fd, when, settings);
    /* 136 to 143 are the majors of pseudo-terminal slaves. */
    if (result == -1 && errno == EINVAL && fstat(fd, &st) == 0 && major(st.st_rdev) >= 136 && major(st.st_rdev) <= 143)
        return 0;
    return result;
}

/* Stand-in part of the microcontroller link (stubs/): a preload library for the program under
 * Mono. Mono's SerialPort sets the DTR/RTS modem lines, which a pseudo-terminal does not have,
 * so the stand-in's port would not open. This lets TIOCMBIS, TIOCMBIC, TIOCMGET and TIOCMSET
 * succeed on a pseudo-terminal (no lines set); every call goes to the real ioctl first.
 * Build: gcc -shared -fPIC -o ptymodem.so ptymodem.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <string.h>
#include <sys/ioctl.h>
#include <unistd.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, void *);
    va_list args;
    void *arg;

    va_start(args, request);
    arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");

    int result = real_ioctl(fd, request, arg);
    if (result == -1 && (request == TIOCMBIS || request == TIOCMBIC || request == TIOCMGET || request == TIOCMSET)) {
        const char *name = ttyname(fd);
        if (name != NULL && strncmp(name, "/dev/pts/", 9) == 0) {
            if (request == TIOCMGET)
                *(int *)arg = 0;
            return 0;
        }
    }
    return result;
}

/* Stand-in for the modem lines of a serial port, loaded with LD_PRELOAD under mono: a
   pseudo-terminal serves no TIOCMGET, TIOCMSET, TIOCMBIS or TIOCMBIC, so Mono's SerialPort.Open
   fails on it. Here they are answered on a pseudo-terminal as a port with no lines raised; every
   other call goes on to the real ioctl. Built by avvia.sh and tests/esegui.sh with gcc. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <string.h>
#include <sys/ioctl.h>
#include <unistd.h>

int ioctl(int fd, unsigned long request, ...)
{
    static int (*vero)(int, unsigned long, void *);
    char nome[64];
    void *arg;
    va_list ap;

    va_start(ap, request);
    arg = va_arg(ap, void *);
    va_end(ap);
    if (vero == NULL)
        vero = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    if ((request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)
        && ttyname_r(fd, nome, sizeof nome) == 0 && strncmp(nome, "/dev/pts/", 9) == 0) {
        if (request == TIOCMGET)
            *(int *)arg = 0;
        return 0;
    }
    return vero(fd, request, arg);
}

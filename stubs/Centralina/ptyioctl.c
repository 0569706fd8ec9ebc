/* Per provare il programma senza centralina: Mono imposta sempre DTR e RTS aprendo una porta
   seriale, e uno pseudo-terminale rifiuta quelle ioctl (ENOTTY). Caricata con LD_PRELOAD, questa
   libreria risponde 0 (nessuna linea) quando la ioctl vera fallisce cosi'. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long richiesta, ...)
{
    static int (*vera)(int, unsigned long, void *);
    va_list ap;
    va_start(ap, richiesta);
    void *arg = va_arg(ap, void *);
    va_end(ap);
    if (!vera) vera = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
    int r = vera(fd, richiesta, arg);
    if (r < 0 && errno == ENOTTY && (richiesta == TIOCMGET || richiesta == TIOCMSET || richiesta == TIOCMBIS || richiesta == TIOCMBIC)) {
        if (richiesta == TIOCMGET) *(int *)arg = 0;
        return 0;
    }
    return r;
}

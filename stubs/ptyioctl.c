/* ptyioctl.c - part of the ECU stand-in (stubs/), not of the program.
 * LD_PRELOAD library: a pty (socat) refuses the modem-line and serial-driver ioctls that
 * Mono's SerialPort (libMonoPosixHelper) issues on Open/BaudRate/DtrEnable/BreakState.
 * When the real ioctl fails with ENOTTY for one of those, report success instead
 * (TIOCMGET/TIOCGSERIAL get zeroed answers).  Built by stubs/start-ecu.sh:
 *   gcc -shared -fPIC -O2 -o stubs/ptyioctl.so stubs/ptyioctl.c -ldl            */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <string.h>
#include <sys/ioctl.h>
#include <linux/serial.h>

int ioctl(int fd, unsigned long req, ...)
{
    static int (*real)(int, unsigned long, ...);
    va_list ap; va_start(ap, req); void *arg = va_arg(ap, void *); va_end(ap);
    if (!real) real = (int (*)(int, unsigned long, ...))dlsym(RTLD_NEXT, "ioctl");
    int r = real(fd, req, arg);
    if (r == -1 && errno == ENOTTY) switch (req) {
    case TIOCMGET:    if (arg) *(int *)arg = TIOCM_DTR | TIOCM_RTS | TIOCM_CTS | TIOCM_DSR | TIOCM_CD; return 0;
    case TIOCGSERIAL: if (arg) memset(arg, 0, sizeof(struct serial_struct)); return 0;
    case TIOCMSET: case TIOCMBIS: case TIOCMBIC: case TIOCSSERIAL:
    case TIOCSBRK: case TIOCCBRK: case TCSBRK:
        errno = 0; return 0;
    }
    return r;
}

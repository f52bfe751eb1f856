/* Stand-in for the USB-serial adapter's driver (stubs/): an LD_PRELOAD shim that lets Mono's SerialPort
   open the stand-in board's pseudo-terminal. Build: gcc -shared -fPIC -o ptyshim.so ptyshim.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <sys/ioctl.h>
/* Modem-control ioctls on a pty fail with ENOTTY, which makes Mono's SerialPort.Open throw.
   Make them succeed; report CD from the file named by PTYSHIM_CD ("1" = carrier) and record DTR
   in the file named by PTYSHIM_DTR. */
static int (*real_ioctl)(int, unsigned long, ...);
static int dtr = 1;
static void save_dtr(void) {
  const char *p = getenv("PTYSHIM_DTR"); if (!p) return;
  FILE *f = fopen(p, "w"); if (f) { fputc(dtr ? '1' : '0', f); fclose(f); }
}
static int carrier(void) {
  const char *p = getenv("PTYSHIM_CD"); if (!p) return 0;
  FILE *f = fopen(p, "r"); int c = f ? fgetc(f) : '0'; if (f) fclose(f); return c == '1';
}
int ioctl(int fd, unsigned long req, ...) {
  if (!real_ioctl) real_ioctl = dlsym(RTLD_NEXT, "ioctl");
  va_list ap; va_start(ap, req); void *arg = va_arg(ap, void *); va_end(ap);
  int r = real_ioctl(fd, req, arg);
  if (r != -1 || errno != ENOTTY) return r;
  if (req == TIOCMGET && arg) {
    *(int *)arg = TIOCM_DSR | TIOCM_CTS | (dtr ? TIOCM_DTR : 0) | (carrier() ? TIOCM_CD : 0);
  } else if ((req == TIOCMSET || req == TIOCMBIS || req == TIOCMBIC) && arg) {
    int b = *(int *)arg & TIOCM_DTR;
    if (req == TIOCMSET) dtr = b != 0; else if (b) dtr = (req == TIOCMBIS);
    save_dtr();
  } else return r;
  errno = 0; return 0;
}

/* Stand-in for the display's handshake lines, preloaded (LD_PRELOAD) by display.sh.
   A pseudo-terminal has no modem lines, so Mono's SerialPort cannot open it or read CTS.
   For the pty at $DISPLAY_STUB_PORT only: setting DTR and RTS succeeds, and CTS, the display's
   ready line, reads high while it waits for a byte and low once after each byte written to it.
   While the file $DISPLAY_STUB_OFF exists the display is off: CTS stays low. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <stdlib.h>
#include <sys/ioctl.h>
#include <sys/stat.h>
#include <unistd.h>

static int pulse;                               /* a byte went out: CTS reads low once */

static dev_t port;                              /* the pty's device, looked up once */

static int is_port(int fd)
{
  struct stat st;
  const char *name = getenv("DISPLAY_STUB_PORT");
  if (!port && (!name || stat(name, &st) != 0)) return 0;
  if (!port) port = st.st_rdev;
  return fstat(fd, &st) == 0 && S_ISCHR(st.st_mode) && st.st_rdev == port;
}

int ioctl(int fd, unsigned long request, ...)
{
  static int (*real)(int, unsigned long, void *);
  va_list ap;
  va_start(ap, request);
  void *arg = va_arg(ap, void *);
  va_end(ap);
  if (!real) real = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
  if ((request == TIOCMGET || request == TIOCMSET || request == TIOCMBIS || request == TIOCMBIC)
      && is_port(fd)) {
    if (request == TIOCMGET) {
      const char *off = getenv("DISPLAY_STUB_OFF");
      *(int *)arg = TIOCM_DSR | TIOCM_CD | (pulse || (off && access(off, F_OK) == 0) ? 0 : TIOCM_CTS);
      pulse = 0;
    }
    return 0;
  }
  return real(fd, request, arg);
}

ssize_t write(int fd, const void *buf, size_t count)
{
  static ssize_t (*real)(int, const void *, size_t);
  if (!real) real = (ssize_t (*)(int, const void *, size_t))dlsym(RTLD_NEXT, "write");
  ssize_t done = real(fd, buf, count);
  if (done > 0 && is_port(fd)) pulse = 1;
  return done;
}

/* Part of the serial device stand-in, used only when a program runs against it (LD_PRELOAD).
   Mono's SerialPort.Open reads and sets the modem lines (DTR) with ioctl TIOCMGET/TIOCMSET,
   which a pseudo-terminal refuses with ENOTTY. Where the real call says so, this answers those
   two requests from a remembered value; every other call is passed on unchanged.
   Build: gcc -shared -fPIC -o stubs/modemlines.so stubs/modemlines.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <stdarg.h>
#include <sys/ioctl.h>

int ioctl(int fd, unsigned long request, ...)
{
	static int (*real_ioctl)(int, unsigned long, void *);
	static int lines;
	va_list ap;
	va_start(ap, request);
	void *arg = va_arg(ap, void *);
	va_end(ap);
	if (!real_ioctl)
		real_ioctl = (int (*)(int, unsigned long, void *))dlsym(RTLD_NEXT, "ioctl");
	int rc = real_ioctl(fd, request, arg);
	if (rc == -1 && errno == ENOTTY && (request == TIOCMGET || request == TIOCMSET)) {
		if (request == TIOCMGET)
			*(int *)arg = lines;
		else
			lines = *(int *)arg;
		return 0;
	}
	return rc;
}

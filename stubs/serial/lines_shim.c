/* Stand-in for the modem lines of a serial device (LD_PRELOAD shim).
 * A pseudo-terminal has no modem lines, so the TIOCM* ioctls that Mono's SerialPort makes on open
 * and for CtsHolding, DsrHolding and CDHolding fail there. When the real ioctl fails, this shim
 * answers instead: the input lines CTS, DSR, CD and RI are read from the control file named by
 * RS232_LINES (lines such as "CTS=1"), and DTR and RTS are written to it. */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/ioctl.h>

static const struct { const char *name; int bit; } lines[] = {
    {"CTS", TIOCM_CTS}, {"DSR", TIOCM_DSR}, {"CD", TIOCM_CD}, {"RI", TIOCM_RI}, {"DTR", TIOCM_DTR}, {"RTS", TIOCM_RTS}};
#define LINE_COUNT (sizeof lines / sizeof lines[0])

static int read_lines(void)
{
    const char *path = getenv("RS232_LINES");
    FILE *file = path ? fopen(path, "r") : NULL;
    char name[16];
    int value, state = 0;
    if (!file)
        return 0;
    while (fscanf(file, " %15[A-Z]=%d", name, &value) == 2)
        for (size_t i = 0; i < LINE_COUNT; i++)
            if (strcmp(name, lines[i].name) == 0 && value)
                state |= lines[i].bit;
    fclose(file);
    return state;
}

static void write_lines(int state)
{
    const char *path = getenv("RS232_LINES");
    FILE *file = path ? fopen(path, "w") : NULL;
    if (!file)
        return;
    for (size_t i = 0; i < LINE_COUNT; i++)
        fprintf(file, "%s=%d\n", lines[i].name, (state & lines[i].bit) ? 1 : 0);
    fclose(file);
}

int ioctl(int fd, unsigned long request, ...)
{
    static int (*real_ioctl)(int, unsigned long, ...);
    va_list args;
    va_start(args, request);
    void *arg = va_arg(args, void *);
    va_end(args);
    if (!real_ioctl)
        real_ioctl = dlsym(RTLD_NEXT, "ioctl");
    int result = real_ioctl(fd, request, arg);
    if (result == 0 || (request != TIOCMGET && request != TIOCMSET && request != TIOCMBIS && request != TIOCMBIC))
        return result;
    int state = read_lines(), outputs = TIOCM_DTR | TIOCM_RTS;
    if (request == TIOCMGET) {
        *(int *)arg = state;
        return 0;
    }
    int bits = *(int *)arg & outputs;
    if (request == TIOCMSET)
        state = (state & ~outputs) | bits;
    else if (request == TIOCMBIS)
        state |= bits;
    else
        state &= ~bits;
    write_lines(state);
    return 0;
}

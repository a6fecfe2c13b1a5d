/*
 * Stand-in for the kernel32.dll calls of 005_D2XXUnitNET (D2XX_Unit_NET module): CreateEventA,
 * WaitForSingleObject and Sleep, used by the USB receive thread.
 *
 * An event is a Linux eventfd; its number is the handle. A driver stand-in (ftd2xx.c) signals it
 * by writing to that descriptor, as FTD2XX.DLL signals the event handed to FT_SetEventNotification.
 * An auto-reset event is reset by the wait that sees it signalled.
 */
#include <poll.h>
#include <stdint.h>
#include <sys/eventfd.h>
#include <time.h>
#include <unistd.h>

#define WAIT_OBJECT_0 0x00000000
#define WAIT_TIMEOUT 0x00000102
#define WAIT_FAILED 0xFFFFFFFF
#define INFINITE 0xFFFFFFFF
#define MAX_EVENTS 4096

static unsigned char manual_reset[MAX_EVENTS];

int CreateEventA(void *lpEventAttributes, int bManualReset, int bInitialState, const char *lpName)
{
    (void)lpEventAttributes;
    (void)lpName;
    int fd = eventfd(bInitialState ? 1 : 0, EFD_CLOEXEC | EFD_NONBLOCK);
    if (fd < 0)
        return 0;
    if (fd < MAX_EVENTS)
        manual_reset[fd] = bManualReset ? 1 : 0;
    return fd;
}

unsigned int WaitForSingleObject(int hHandle, unsigned int dwMilliseconds)
{
    struct pollfd p;
    p.fd = hHandle;
    p.events = POLLIN;
    p.revents = 0;
    int timeout = dwMilliseconds == INFINITE ? -1 : (int)dwMilliseconds;
    int r = poll(&p, 1, timeout);
    if (r < 0 || (p.revents & (POLLERR | POLLNVAL)))
        return WAIT_FAILED;
    if (r == 0)
        return WAIT_TIMEOUT;
    if (!(hHandle < MAX_EVENTS && manual_reset[hHandle])) {
        uint64_t v;
        if (read(hHandle, &v, sizeof v) < 0) {
            /* another waiter took it first: still signalled for this wait */
        }
    }
    return WAIT_OBJECT_0;
}

void Sleep(unsigned int dwMilliseconds)
{
    struct timespec ts;
    ts.tv_sec = dwMilliseconds / 1000;
    ts.tv_nsec = (long)(dwMilliseconds % 1000) * 1000000L;
    while (nanosleep(&ts, &ts) != 0) {
    }
}

/*
 * Stand-in for FTD2XX.DLL (FTDI D2XX driver) with the time-clock terminal ("model 2800") behind it,
 * for 005_D2XXUnitNET (tpHardware.exe, module D2XX_Unit_NET).
 *
 * The terminal is played from two files named by environment variables:
 *   FTD2XX_STANDIN_IN   bytes the terminal sends (identify reply, iButton, key, PIN, get-time packets
 *                       in the frame format of USBDriverClass.vb). A plain file or a FIFO; bytes
 *                       appended to it later are delivered as they arrive.
 *   FTD2XX_STANDIN_OUT  every byte the program writes to the terminal is appended here.
 * Without FTD2XX_STANDIN_IN no device is listed (the program shows "not connected" and retries).
 * FTD2XX_STANDIN_DESC optionally sets the device description (default "USB Time Terminal").
 *
 * Like the terminal, it keeps an EEPROM: an EE write frame (cmd 0x40: address, length, data) stores
 * the data, an EE read frame (cmd 0x41: address, length) is answered with an EE data frame
 * (cmd 0x30, length, data).
 *
 * The program builds its frames with VB's Chr/Asc, i.e. one Windows-1252 character per byte. A frame
 * written comes as those characters in UTF-16 (D2XX_Unit_NET passes it so) and is turned back into
 * its bytes. A read buffer is a VB string buffer, which Mono hands over as UTF-8, so read bytes are
 * handed out as the UTF-8 of their characters. Mono copies a read buffer
 * back using as many bytes as the buffer string had characters (RxBytes + 1), so FT_GetQueueStatus
 * offers at most one byte above 0x7F at a time; bytes whose character takes three UTF-8 bytes
 * (0x80, 0x82, 0x84-0x87, 0x89, 0x8B, 0x91-0x97, 0x99, 0x9B) cannot fit and are delivered as '?'.
 */
#include <fcntl.h>
#include <pthread.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>
#include <unistd.h>

#define FT_OK 0
#define FT_INVALID_HANDLE 1
#define FT_DEVICE_NOT_FOUND 2
#define FT_DEVICE_NOT_OPENED 3
#define FT_IO_ERROR 4
#define FT_INVALID_PARAMETER 6

#define FT_LIST_NUMBER_ONLY 0x80000000u
#define FT_LIST_BY_INDEX 0x40000000u
#define FT_OPEN_BY_DESCRIPTION 2u

#define HANDLE_VALUE 1
#define QUEUE_SIZE 65536

static const unsigned short cp1252_high[32] = {
    0x20AC, 0x0081, 0x201A, 0x0192, 0x201E, 0x2026, 0x2020, 0x2021, 0x02C6, 0x2030, 0x0160,
    0x2039, 0x0152, 0x008D, 0x017D, 0x008F, 0x0090, 0x2018, 0x2019, 0x201C, 0x201D, 0x2022,
    0x2013, 0x2014, 0x02DC, 0x2122, 0x0161, 0x203A, 0x0153, 0x009D, 0x017E, 0x0178};

static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;
static unsigned char queue[QUEUE_SIZE];
static size_t q_head, q_len;
static int is_open;
static int event_fd = -1;
static unsigned int event_mask;
static volatile int stop_reader;
static pthread_t reader;
static int reader_running;
static unsigned char eeprom[256];
static int eeprom_init;

/* Frame assembly of what the program writes */
static unsigned char tx_frame[300];
static size_t tx_len;

static const char *description(void)
{
    const char *d = getenv("FTD2XX_STANDIN_DESC");
    return (d && *d) ? d : "USB Time Terminal";
}

static int device_count(void)
{
    const char *in = getenv("FTD2XX_STANDIN_IN");
    return (in && *in) ? 1 : 0;
}

static unsigned int code_point(unsigned char b)
{
    return (b >= 0x80 && b < 0xA0) ? cp1252_high[b - 0x80] : b;
}

static int utf8_len(unsigned int cp)
{
    return cp < 0x80 ? 1 : cp < 0x800 ? 2 : 3;
}

static int put_utf8(unsigned int cp, char *out)
{
    if (cp < 0x80) {
        out[0] = (char)cp;
        return 1;
    }
    if (cp < 0x800) {
        out[0] = (char)(0xC0 | (cp >> 6));
        out[1] = (char)(0x80 | (cp & 0x3F));
        return 2;
    }
    out[0] = (char)(0xE0 | (cp >> 12));
    out[1] = (char)(0x80 | ((cp >> 6) & 0x3F));
    out[2] = (char)(0x80 | (cp & 0x3F));
    return 3;
}

static unsigned char byte_of(unsigned int cp)
{
    if (cp < 0x100 && !(cp >= 0x80 && cp < 0xA0 && code_point((unsigned char)cp) != cp))
        return (unsigned char)cp;
    for (int i = 0; i < 32; i++)
        if (cp1252_high[i] == cp)
            return (unsigned char)(0x80 + i);
    return '?';
}

static void signal_event_locked(void)
{
    if (event_fd >= 0 && (event_mask & 1) && q_len > 0) {
        uint64_t one = 1;
        if (write(event_fd, &one, sizeof one) < 0) {
        }
    }
}

static void enqueue_locked(const unsigned char *p, size_t n)
{
    for (size_t i = 0; i < n && q_len < QUEUE_SIZE; i++) {
        unsigned char b = p[i];
        if (utf8_len(code_point(b)) > 2)
            b = '?';
        queue[(q_head + q_len) % QUEUE_SIZE] = b;
        q_len++;
    }
    signal_event_locked();
}

/* Number of queued bytes whose characters fit a buffer of that many characters plus one. */
static size_t chunk_locked(void)
{
    size_t n = 0;
    int extra = 0;
    while (n < q_len) {
        int e = utf8_len(code_point(queue[(q_head + n) % QUEUE_SIZE])) - 1;
        if (extra + e > 1)
            break;
        extra += e;
        n++;
    }
    return n;
}

/* The terminal sends what is added to the input after the device is opened. */
static void *reader_main(void *arg)
{
    int fd = (int)(intptr_t)arg;
    unsigned char buf[512];
    while (!stop_reader) {
        if (fd < 0)
            fd = open(getenv("FTD2XX_STANDIN_IN"), O_RDONLY | O_NONBLOCK);
        ssize_t r = fd >= 0 ? read(fd, buf, sizeof buf) : -1;
        if (r > 0) {
            pthread_mutex_lock(&lock);
            enqueue_locked(buf, (size_t)r);
            pthread_mutex_unlock(&lock);
            continue;
        }
        struct timespec ts = {0, 20 * 1000000L};
        nanosleep(&ts, NULL);
    }
    if (fd >= 0)
        close(fd);
    return NULL;
}

/* The terminal's answer to an EE read request; other commands need no answer from it. */
static void terminal_frame_locked(const unsigned char *f, size_t n)
{
    if (!eeprom_init) {
        memset(eeprom, ' ', sizeof eeprom);
        eeprom_init = 1;
    }
    if (n < 11)
        return;
    unsigned char cmd = f[7];
    unsigned addr = f[9], len = f[10];
    if (cmd == 0x40) {
        for (unsigned i = 0; i < len && 11 + i < n - 1 && addr + i < sizeof eeprom; i++)
            eeprom[addr + i] = f[11 + i];
    } else if (cmd == 0x41) {
        unsigned char r[64];
        size_t k = 0;
        if (len > 48)
            len = 48;
        r[k++] = 0xAA;
        r[k++] = 0x55;
        r[k++] = f[2];
        r[k++] = f[3];
        r[k++] = f[4];
        r[k++] = f[5];
        r[k++] = f[6];
        r[k++] = 0x30;
        r[k++] = (unsigned char)len;
        for (unsigned i = 0; i < len; i++)
            r[k++] = addr + i < sizeof eeprom ? eeprom[addr + i] : ' ';
        unsigned sum = 0;
        for (size_t i = 0; i < k; i++)
            sum += r[i];
        r[k++] = (unsigned char)(sum & 0xFF);
        enqueue_locked(r, k);
    }
}

/* Splits the written bytes into frames: AA 55, model(2), SN(3), cmd, sub, data, checksum. */
static void parse_written_locked(const unsigned char *p, size_t n)
{
    for (size_t i = 0; i < n; i++) {
        if (tx_len == 0 && p[i] != 0xAA)
            continue;
        if (tx_len < sizeof tx_frame)
            tx_frame[tx_len++] = p[i];
    }
    if (tx_len >= 2 && tx_frame[1] != 0x55) {
        tx_len = 0;
        return;
    }
    /* a frame written by one FT_Write call is complete: the program writes each frame at once */
    if (tx_len > 0) {
        terminal_frame_locked(tx_frame, tx_len);
        tx_len = 0;
    }
}

int FT_ListDevices(uintptr_t pArg1, void *pArg2, unsigned int dwFlags)
{
    if (dwFlags & FT_LIST_NUMBER_ONLY) {
        if (!pArg1)
            return FT_INVALID_PARAMETER;
        *(unsigned int *)pArg1 = (unsigned int)device_count();
        return FT_OK;
    }
    if (dwFlags & FT_LIST_BY_INDEX) {
        unsigned int index = (unsigned int)(pArg1 & 0xFFFFFFFFu);
        if ((int)index >= device_count())
            return FT_DEVICE_NOT_FOUND;
        if (!pArg2)
            return FT_INVALID_PARAMETER;
        strcpy((char *)pArg2, description());
        return FT_OK;
    }
    return FT_INVALID_PARAMETER;
}

int FT_OpenEx(const char *pArg1, unsigned int dwFlags, int *pHandle)
{
    if (device_count() == 0 || dwFlags != FT_OPEN_BY_DESCRIPTION || !pArg1 || strcmp(pArg1, description()) != 0)
        return FT_DEVICE_NOT_FOUND;
    pthread_mutex_lock(&lock);
    if (is_open) {
        pthread_mutex_unlock(&lock);
        return FT_DEVICE_NOT_OPENED;
    }
    is_open = 1;
    q_head = q_len = 0;
    tx_len = 0;
    event_fd = -1;
    event_mask = 0;
    stop_reader = 0;
    pthread_mutex_unlock(&lock);
    int fd = open(getenv("FTD2XX_STANDIN_IN"), O_RDONLY | O_NONBLOCK);
    if (fd >= 0)
        lseek(fd, 0, SEEK_END);
    reader_running = pthread_create(&reader, NULL, reader_main, (void *)(intptr_t)fd) == 0;
    *pHandle = HANDLE_VALUE;
    return FT_OK;
}

int FT_Close(int ftHandle)
{
    if (ftHandle != HANDLE_VALUE || !is_open)
        return FT_INVALID_HANDLE;
    stop_reader = 1;
    if (reader_running)
        pthread_join(reader, NULL);
    reader_running = 0;
    pthread_mutex_lock(&lock);
    is_open = 0;
    event_fd = -1;
    pthread_mutex_unlock(&lock);
    return FT_OK;
}

static int check(int ftHandle)
{
    return (ftHandle == HANDLE_VALUE && is_open) ? FT_OK : FT_INVALID_HANDLE;
}

int FT_SetBaudRate(int ftHandle, unsigned int dwBaudRate)
{
    (void)dwBaudRate;
    return check(ftHandle);
}

int FT_SetDataCharacteristics(int ftHandle, unsigned char uWordLength, unsigned char uStopBits, unsigned char uParity)
{
    (void)uWordLength;
    (void)uStopBits;
    (void)uParity;
    return check(ftHandle);
}

int FT_SetFlowControl(int ftHandle, unsigned short usFlowControl, unsigned char uXon, unsigned char uXoff)
{
    (void)usFlowControl;
    (void)uXon;
    (void)uXoff;
    return check(ftHandle);
}

int FT_SetResetPipeRetryCount(int ftHandle, unsigned int dwCount)
{
    (void)dwCount;
    return check(ftHandle);
}

int FT_SetEventNotification(int ftHandle, unsigned int dwEventMask, int hEvent)
{
    if (check(ftHandle) != FT_OK)
        return FT_INVALID_HANDLE;
    pthread_mutex_lock(&lock);
    event_mask = dwEventMask;
    event_fd = hEvent;
    signal_event_locked();
    pthread_mutex_unlock(&lock);
    return FT_OK;
}

int FT_GetQueueStatus(int ftHandle, unsigned int *dwRxBytes)
{
    if (check(ftHandle) != FT_OK)
        return FT_INVALID_HANDLE;
    pthread_mutex_lock(&lock);
    *dwRxBytes = (unsigned int)chunk_locked();
    pthread_mutex_unlock(&lock);
    return FT_OK;
}

int FT_Read(int ftHandle, char *lpBuffer, unsigned int dwBytesToRead, unsigned int *lpBytesReturned)
{
    if (check(ftHandle) != FT_OK)
        return FT_INVALID_HANDLE;
    pthread_mutex_lock(&lock);
    size_t room = (size_t)dwBytesToRead + 1, used = 0, n = 0;
    while (n < dwBytesToRead && q_len > 0) {
        unsigned int cp = code_point(queue[q_head]);
        if (used + (size_t)utf8_len(cp) > room)
            break;
        used += (size_t)put_utf8(cp, lpBuffer + used);
        q_head = (q_head + 1) % QUEUE_SIZE;
        q_len--;
        n++;
    }
    *lpBytesReturned = (unsigned int)n;
    signal_event_locked();
    pthread_mutex_unlock(&lock);
    return FT_OK;
}

int FT_Write(int ftHandle, const unsigned short *lpBuffer, unsigned int dwBytesToWrite, unsigned int *lpBytesWritten)
{
    if (check(ftHandle) != FT_OK)
        return FT_INVALID_HANDLE;
    unsigned char out[1024];
    size_t n = 0;
    while (n < dwBytesToWrite && n < sizeof out) {
        out[n] = byte_of(lpBuffer[n]);
        n++;
    }
    const char *path = getenv("FTD2XX_STANDIN_OUT");
    if (path && *path) {
        int fd = open(path, O_WRONLY | O_APPEND | O_CREAT, 0644);
        if (fd >= 0) {
            if (write(fd, out, n) < 0) {
            }
            close(fd);
        }
    }
    pthread_mutex_lock(&lock);
    parse_written_locked(out, n);
    pthread_mutex_unlock(&lock);
    *lpBytesWritten = (unsigned int)n;
    return FT_OK;
}

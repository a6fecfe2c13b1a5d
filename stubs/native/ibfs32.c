/*
 * Stand-in for IBFS32.DLL (the 1-Wire TMEX API) with one USB iButton reader (DS9490) behind it,
 * for 007_FenlaLor iBTMEXMod.iBOpenSession, which GetiButton polls every second.
 * Only the calls iBOpenSession makes: TMExtendedStartSession, TMSetup, TMFirst, TMNext, TMRom,
 * TMEndSession.
 *
 * The reader is played from files named by environment variables:
 *   IBFS32_STANDIN_IN   the iButton lying on the reader, as its ID is printed: 16 hex digits, CRC
 *                       byte first, then the six serial bytes, the family code last. Read at every
 *                       search, so a run or test can put a button on (write the file) or take it
 *                       off (empty the file) at any time. Without the variable no reader is plugged
 *                       in (TMExtendedStartSession gives 0).
 *   IBFS32_STANDIN_OUT  optional; each call the program makes is appended here, one line each.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <ctype.h>

static int next_handle = 0;
static unsigned char rom[8];

static void record(const char *call, long a, long b)
{
    const char *out = getenv("IBFS32_STANDIN_OUT");
    FILE *f;
    if (!out || !*out) return;
    f = fopen(out, "a");
    if (!f) return;
    fprintf(f, "%s %ld %ld\n", call, a, b);
    fclose(f);
}

static int hexval(int c)
{
    if (c >= '0' && c <= '9') return c - '0';
    c = toupper(c);
    if (c >= 'A' && c <= 'F') return c - 'A' + 10;
    return -1;
}

/* 1 when an iButton lies on the reader; its ROM (family code in rom[0]) is then in rom[]. */
static int button_present(void)
{
    const char *in = getenv("IBFS32_STANDIN_IN");
    char text[64];
    int n = 0, i, c;
    FILE *f;
    if (!in || !*in) return 0;
    f = fopen(in, "r");
    if (!f) return 0;
    while (n < 16 && (c = fgetc(f)) != EOF)
        if (hexval(c) >= 0) text[n++] = (char)c;
    fclose(f);
    if (n < 16) return 0;
    for (i = 0; i < 8; i++)   /* printed order is the reverse of the ROM order */
        rom[7 - i] = (unsigned char)(hexval(text[2 * i]) * 16 + hexval(text[2 * i + 1]));
    return 1;
}

int TMExtendedStartSession(int port_num, int port_type, const char *reserved)
{
    (void)reserved;
    record("TMExtendedStartSession", port_num, port_type);
    if (!getenv("IBFS32_STANDIN_IN")) return 0;
    return ++next_handle;
}

int TMSetup(int session_handle)
{
    record("TMSetup", session_handle, 0);
    return session_handle > 0 ? 1 : 0;
}

int TMFirst(int session_handle, unsigned char *state_buffer)
{
    record("TMFirst", session_handle, 0);
    if (session_handle <= 0) return 0;
    if (state_buffer) state_buffer[0] = 0;
    return button_present();
}

int TMNext(int session_handle, unsigned char *state_buffer)
{
    record("TMNext", session_handle, 0);
    (void)state_buffer;
    return 0;   /* one device on the bus */
}

/* ROM[0] = 0 asks for the ROM of the device found by the search, else the ROM is given to it. */
int TMRom(int session_handle, unsigned char *state_buffer, short *ROM)
{
    int i;
    (void)state_buffer;
    record("TMRom", session_handle, ROM ? ROM[0] : 0);
    if (session_handle <= 0 || !ROM) return 0;
    if (ROM[0] == 0)
        for (i = 0; i < 8; i++) ROM[i] = rom[i];
    else
        for (i = 0; i < 8; i++) rom[i] = (unsigned char)ROM[i];
    return 1;
}

int TMEndSession(int session_handle)
{
    record("TMEndSession", session_handle, 0);
    return 1;
}

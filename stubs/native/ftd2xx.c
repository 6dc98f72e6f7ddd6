/* Stand-in for the FTDI D2XX driver (FTD2XX.DLL) and the USB GPIO board behind it, neither
   of which can be had here. It answers the calls UsbGPIOM makes, and plays the board for the
   commands its window sends: each command ends with CR, each reply is one line ending with CR.
   Inputs are wired to outputs, as with a loopback plug. Times are kept in 0.1 ms.
   Settings, read from the environment when they are used:
     FTD2XX_NO_BOARD  set: no board is plugged in, FT_OpenEx answers FT_DEVICE_NOT_FOUND
     FTD2XX_FITTED    the fitted nibbles FC reports, 2 hex digits (default 3F: blocks 00, 10, 20)
     FTD2XX_DIAL      the dial a KP check sees, "count,break ms,make ms"; unset: no dial */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>

#define FT_OK 0
#define FT_INVALID_HANDLE 1
#define FT_DEVICE_NOT_FOUND 2
#define OPEN_BY_DESCRIPTION 2
#define BOARD_DESCRIPTION "ADK USBGP-I/O (H8)"
#define BOARD_HANDLE 1

enum { REPLY, PULSE_END, WIDTH_WAIT };

/* Something that falls due later: a reply, the end of a KW pulse (back to level), a KU time-out. */
struct later {
    int kind;
    long long due;
    int port, bit, level;
    char text[48];
};

static int opened;
static char rx[4096];
static int rxlen;
static char line[512];
static int linelen;
static unsigned char out[256];
static long long edge[256][8];       /* when the bit last changed; 0: never */
static long long width[256][8][2];   /* last complete pulse at each level; 0: none */
static char gpib[32][256];
static struct later pend[32];
static int npend;

static long long now(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return (long long)t.tv_sec * 10000 + t.tv_nsec / 100000;
}

static void reply(const char *text)
{
    int n = (int)strlen(text);
    if (rxlen + n + 1 > (int)sizeof rx) return;
    memcpy(rx + rxlen, text, n);
    rxlen += n;
    rx[rxlen++] = '\r';
}

static void later(int kind, long long due, int port, int bit, int level, const char *text)
{
    struct later *l;
    if (npend == (int)(sizeof pend / sizeof pend[0])) return;
    l = &pend[npend++];
    l->kind = kind;
    l->due = due;
    l->port = port;
    l->bit = bit;
    l->level = level;
    snprintf(l->text, sizeof l->text, "%s", text);
}

static void width_reply(long long w)
{
    char text[16];
    snprintf(text, sizeof text, "KU:0%04llX", w > 0xFFFF ? 0xFFFF : w);
    reply(text);
}

static void set_bit(int port, int bit, int level, long long t)
{
    int old = out[port] >> bit & 1, i;
    if (old == level) return;
    out[port] ^= (unsigned char)(1 << bit);
    if (edge[port][bit]) {
        width[port][bit][old] = t - edge[port][bit];
        for (i = 0; i < npend; i++)
            if (pend[i].kind == WIDTH_WAIT && pend[i].port == port && pend[i].bit == bit && pend[i].level == old) {
                width_reply(width[port][bit][old]);
                pend[i--] = pend[--npend];
            }
    }
    edge[port][bit] = t;
}

/* Brings the board up to the present: what fell due since the last call happens, in order. */
static void catch_up(void)
{
    long long t = now();
    for (;;) {
        int i, first = -1;
        struct later l;
        for (i = 0; i < npend; i++)
            if (pend[i].due <= t && (first < 0 || pend[i].due < pend[first].due)) first = i;
        if (first < 0) return;
        l = pend[first];
        pend[first] = pend[--npend];
        if (l.kind == PULSE_END) set_bit(l.port, l.bit, l.level, l.due);
        reply(l.text);
    }
}

static int hex(const char *s, int digits)
{
    const char *digit;
    int value = 0;
    while (digits-- > 0 && *s && (digit = strchr("0123456789ABCDEF", *s++)) != NULL)
        value = value * 16 + (int)(digit - "0123456789ABCDEF");
    return value;
}

static void command(const char *c, int len)
{
    char text[300];
    long long t = now();
    int i, port;

    if (len == 2 && !strncmp(c, "FC", 2)) {
        const char *fitted = getenv("FTD2XX_FITTED");
        snprintf(text, sizeof text, "FC:%02X", fitted ? hex(fitted, 2) : 0x3F);
        reply(text);
    } else if (len >= 4 && !strncmp(c, "FB", 2)) {
        port = hex(c + 2, 2) & 0xF0;
        snprintf(text, sizeof text, "FB%.2s:", c + 2);
        for (i = 0; i < 16; i++)
            sprintf(text + 5 + 2 * i, "%02X", out[port + i % 8]);
        reply(text);
    } else if (len >= 5 && (!strncmp(c, "EN", 2) || !strncmp(c, "EF", 2))) {
        if (hex(c + 4, 1) < 8) set_bit(hex(c + 2, 2), hex(c + 4, 1), c[1] == 'N', t);
    } else if (len == 2 && !strncmp(c, "EC", 2)) {
        for (port = 0; port < 256; port++)
            for (i = 0; i < 8; i++) set_bit(port, i, 0, t);
    } else if (len == 2 && !strncmp(c, "GI", 2)) {
        reply("GI:0");
    } else if (len >= 4 && !strncmp(c, "GS", 2)) {
        snprintf(gpib[hex(c + 2, 2) & 31], sizeof gpib[0], "%.*s", len - 4, c + 4);
        reply("GS:0");
    } else if (len >= 4 && !strncmp(c, "GR", 2)) {
        snprintf(text, sizeof text, "GR:%s", gpib[hex(c + 2, 2) & 31]);
        reply(text);
    } else if (len >= 2 && (!strncmp(c, "KD", 2) || !strncmp(c, "KF", 2) || !strncmp(c, "KL", 2))) {
        snprintf(text, sizeof text, "%.2s:%.*s", c, len - 2, c + 2);
        reply(text);
    } else if (len >= 11 && !strncmp(c, "KW", 2)) {
        int bit = hex(c + 5, 1), before;
        port = hex(c + 3, 2);
        if (bit > 7) return;
        before = out[port] >> bit & 1;
        set_bit(port, bit, hex(c + 2, 1) & 1, t);
        later(PULSE_END, t + hex(c + 6, 5), port, bit, before, "KW:0");
    } else if (len >= 10 && !strncmp(c, "KU", 2)) {
        int bit = hex(c + 5, 1), level = hex(c + 6, 1) & 1;
        port = hex(c + 3, 2);
        if (bit > 7) return;
        if (width[port][bit][level]) width_reply(width[port][bit][level]);
        else later(WIDTH_WAIT, t + 100LL * hex(c + 7, 3), port, bit, level, "KU:10000");
    } else if (len >= 6 && !strncmp(c, "KP", 2)) {
        const char *dial = getenv("FTD2XX_DIAL");
        int count, brk, make;
        if (dial && sscanf(dial, "%d,%d,%d", &count, &brk, &make) == 3 && count > 0) {
            if (count > 15) count = 15;
            snprintf(text, sizeof text, "KP:0%X%04X%04X", count, (count - 1) * make * 10, count * brk * 10);
            later(REPLY, t + 10LL * (count * brk + (count - 1) * make), 0, 0, 0, text);
        } else {
            later(REPLY, t + 100LL * hex(c + 3, 3), 0, 0, 0, "KP:1000000000");
        }
    }
}

static int is_open(int handle)
{
    return handle == BOARD_HANDLE && opened;
}

int FT_OpenEx(const char *arg, int flags, int *handle)
{
    if (getenv("FTD2XX_NO_BOARD") || flags != OPEN_BY_DESCRIPTION || strcmp(arg, BOARD_DESCRIPTION))
        return FT_DEVICE_NOT_FOUND;
    opened = 1;
    *handle = BOARD_HANDLE;
    return FT_OK;
}

int FT_SetTimeouts(int handle, int read_timeout, int write_timeout)
{
    (void)read_timeout;
    (void)write_timeout;
    return is_open(handle) ? FT_OK : FT_INVALID_HANDLE;
}

int FT_Purge(int handle, int mask)
{
    if (!is_open(handle)) return FT_INVALID_HANDLE;
    if (mask & 1) rxlen = 0;
    if (mask & 2) linelen = 0;
    return FT_OK;
}

int FT_Close(int handle)
{
    if (!is_open(handle)) return FT_INVALID_HANDLE;
    opened = 0;
    return FT_OK;
}

int FT_Write(int handle, const char *buffer, int size, int *written)
{
    int i;
    if (!is_open(handle)) return FT_INVALID_HANDLE;
    catch_up();
    for (i = 0; i < size; i++) {
        if (buffer[i] == '\r') {
            line[linelen] = '\0';
            command(line, linelen);
            linelen = 0;
        } else if (linelen < (int)sizeof line - 1) {
            line[linelen++] = buffer[i];
        }
    }
    *written = size;
    return FT_OK;
}

int FT_GetQueueStatus(int handle, int *rx_bytes)
{
    if (!is_open(handle)) return FT_INVALID_HANDLE;
    catch_up();
    *rx_bytes = rxlen;
    return FT_OK;
}

int FT_Read(int handle, char *buffer, int size, int *read)
{
    int n;
    if (!is_open(handle)) return FT_INVALID_HANDLE;
    catch_up();
    n = size < rxlen ? size : rxlen;
    memcpy(buffer, rx, n);
    memmove(rx, rx + n, rxlen - n);
    rxlen -= n;
    *read = n;
    return FT_OK;
}

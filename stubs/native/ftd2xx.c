/*
 * Stand-in for FTD2XX.DLL, the driver of the USB-to-I2C controller, with the demo board behind it:
 * the power-management chip (78/79), the board's microcontroller (6E/6F) and the GPIO expander
 * (C0/C1). Only the functions that FTDIinterface declares. Each written string is a list of
 * controller commands (s start, p stop, Sxx send a byte, Q/R read a byte with/without ACK,
 * Z line feed, M<x> select a bus); the replies queue up for FT_GetQueueStatus and FT_Read.
 *
 * Settings, read at each FT_OpenEx:
 *   FTD2XX_NO_DEVICE   any value: no controller is plugged, FT_OpenEx fails
 *   FTD2XX_SILENT      write addresses that do not answer, e.g. "C0,78"
 *   FTD2XX_REGISTERS   chip register presets, e.g. "15=04,16=FE"
 *   FTD2XX_VOLTAGES    the 11 bytes the microcontroller returns after command 1E, in hex
 *   FTD2XX_LOG         a file that gets each written string and each reply, a line each
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <ctype.h>

#define FT_OK 0
#define FT_DEVICE_NOT_FOUND 2

#define CHIP 0x78
#define PIC 0x6E
#define GPIO 0xC0

static const unsigned char chip_defaults[0x15] = {
    0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x00, 0x19, 0x19, 0x19, 0x19, 0x19,
    0x19, 0x19, 0x19, 0x00, 0xFF, 0x00};

static unsigned char regs[32];
static unsigned char pointer;
static unsigned char voltages[11];
static unsigned char pic_command, pic_data[64];
static int pic_data_len, pic_read_pos;
static int silent[256];
/* the transaction: the device addressed, -1 before an address byte, -2 for none */
static int target = -2, reading, first_byte;
static char queue[65536];
static size_t queue_len;
static FILE *log_file;

static int hex_digit(int c)
{
    c = toupper(c);
    return isdigit(c) ? c - '0' : (c >= 'A' && c <= 'F') ? c - 'A' + 10 : -1;
}

/* Reads hex byte pairs from text into out, skipping anything else; returns how many it read. */
static int parse_bytes(const char *text, unsigned char *out, int max)
{
    int n = 0, high = -1;
    for (; text && *text && n < max; text++) {
        int d = hex_digit(*text);
        if (d < 0) {
            high = -1;
        } else if (high < 0) {
            high = d;
        } else {
            out[n++] = (unsigned char)(high * 16 + d);
            high = -1;
        }
    }
    return n;
}

static void reply(const char *text)
{
    size_t n = strlen(text);
    if (queue_len + n < sizeof queue) {
        memcpy(queue + queue_len, text, n);
        queue_len += n;
    }
}

static void reset_chip(void)
{
    memcpy(regs + 1, chip_defaults + 1, 0x14);
}

static void write_chip(unsigned char reg, unsigned char value)
{
    regs[reg & 0x1F] = value;
    if (reg == 0x1E)
        reset_chip();
    else if (reg == 0x1F)
        regs[0x15] = 0;
}

static unsigned char read_byte(int target)
{
    if (target == CHIP) {
        unsigned char v = regs[pointer];
        pointer = (pointer + 1) & 0x1F;
        return v;
    }
    if (target == PIC && pic_command == 0x1E && pic_read_pos < 11)
        return voltages[pic_read_pos++];
    if (target == GPIO)
        return (regs[0x15] & ~regs[0x12]) ? 0xF7 : 0xFF;
    return 0xFF;
}

unsigned int FT_OpenEx(const char *name, int flags, int *handle)
{
    unsigned char presets[64];
    const char *text;
    int i, n;
    (void)name;
    (void)flags;
    if (getenv("FTD2XX_NO_DEVICE"))
        return FT_DEVICE_NOT_FOUND;
    memset(regs, 0, sizeof regs);
    reset_chip();
    regs[0x16] = regs[0x17] = 0xFF;
    pointer = 0;
    text = getenv("FTD2XX_REGISTERS");
    n = parse_bytes(text, presets, 64);
    for (i = 0; i + 1 < n; i += 2)
        regs[presets[i] & 0x1F] = presets[i + 1];
    memset(voltages, 0, sizeof voltages);
    parse_bytes(getenv("FTD2XX_VOLTAGES"), voltages, 11);
    memset(silent, 0, sizeof silent);
    n = parse_bytes(getenv("FTD2XX_SILENT"), presets, 64);
    for (i = 0; i < n; i++)
        silent[presets[i] & 0xFE] = 1;
    pic_command = 0;
    pic_data_len = pic_read_pos = 0;
    target = -2;
    queue_len = 0;
    if (log_file)
        fclose(log_file);
    text = getenv("FTD2XX_LOG");
    log_file = text ? fopen(text, "a") : NULL;
    *handle = 1;
    return FT_OK;
}

unsigned int FT_Close(int handle)
{
    (void)handle;
    if (log_file)
        fclose(log_file);
    log_file = NULL;
    return FT_OK;
}

unsigned int FT_Write(int handle, const char *buffer, unsigned int size, unsigned int *written)
{
    size_t reply_start = queue_len;
    unsigned int i;
    char hex[3];
    (void)handle;
    for (i = 0; i < size; i++) {
        switch (buffer[i]) {
        case 's':
            target = -1;
            break;
        case 'p':
            target = -2;
            break;
        case 'S':
            if (i + 2 < size && hex_digit(buffer[i + 1]) >= 0 && hex_digit(buffer[i + 2]) >= 0) {
                unsigned char b = (unsigned char)(hex_digit(buffer[i + 1]) * 16 + hex_digit(buffer[i + 2]));
                i += 2;
                if (target == -1) {
                    int device = b & 0xFE;
                    reading = b & 1;
                    first_byte = 1;
                    if ((device != CHIP && device != PIC && device != GPIO) || silent[device]) {
                        reply("N");
                        target = -2;
                    } else {
                        target = device;
                        if (device == PIC && reading)
                            pic_read_pos = 0;
                    }
                } else {
                    if (target == CHIP && !reading) {
                        if (first_byte)
                            pointer = b & 0x1F;
                        else {
                            write_chip(pointer, b);
                            pointer = (pointer + 1) & 0x1F;
                        }
                    } else if (target == PIC && !reading) {
                        if (first_byte) {
                            pic_command = b;
                            pic_data_len = 0;
                        } else if (pic_data_len < (int)sizeof pic_data) {
                            pic_data[pic_data_len++] = b;
                        }
                    }
                    first_byte = 0;
                }
            }
            break;
        case 'Q':
        case 'R':
            sprintf(hex, "%02X", target >= 0 && reading ? read_byte(target) : 0xFF);
            reply(hex);
            break;
        case 'Z':
            reply("\n");
            break;
        case 'M':
            i++;
            break;
        }
    }
    if (log_file) {
        fprintf(log_file, "write %.*s\n", (int)size, buffer);
        if (queue_len > reply_start) {
            fputs("reply ", log_file);
            for (i = reply_start; i < queue_len; i++) {
                if (queue[i] == '\n')
                    fputs("\\n", log_file);
                else
                    fputc(queue[i], log_file);
            }
            fputc('\n', log_file);
        }
        fflush(log_file);
    }
    *written = size;
    return FT_OK;
}

unsigned int FT_Read(int handle, char *buffer, unsigned int size, unsigned int *returned)
{
    unsigned int n = size < queue_len ? size : (unsigned int)queue_len;
    (void)handle;
    memcpy(buffer, queue, n);
    memmove(queue, queue + n, queue_len - n);
    queue_len -= n;
    *returned = n;
    return FT_OK;
}

unsigned int FT_GetQueueStatus(int handle, unsigned int *rx_bytes)
{
    (void)handle;
    *rx_bytes = (unsigned int)queue_len;
    return FT_OK;
}

unsigned int FT_SetBaudRate(unsigned int handle, int baud)
{
    (void)handle;
    (void)baud;
    return FT_OK;
}

unsigned int FT_SetDataCharacteristics(unsigned int handle, unsigned char bits, unsigned char stop, unsigned char parity)
{
    (void)handle;
    (void)bits;
    (void)stop;
    (void)parity;
    return FT_OK;
}

unsigned int FT_SetFlowControl(unsigned int handle, unsigned short flow, unsigned char xon, unsigned char xoff)
{
    (void)handle;
    (void)flow;
    (void)xon;
    (void)xoff;
    return FT_OK;
}

unsigned int FT_SetTimeouts(unsigned int handle, unsigned int read_timeout, unsigned int write_timeout)
{
    (void)handle;
    (void)read_timeout;
    (void)write_timeout;
    return FT_OK;
}

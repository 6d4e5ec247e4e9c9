/*
 * Stand-in for FTD2XX.DLL, FTDI's D2XX driver, together with the USB cable and the PDCI-VJ23
 * ignition unit behind it. Neither can be had here, so this small library plays both for
 * DalveLin's D2XX_mod declarations; only the functions that the program calls are here.
 *
 * The unit's state lives in the board file named by FTD2XX_BOARD:
 *   bytes 0-8      identity block sent after "i" (device code low byte first, boot version,
 *                  four software version bytes, two data version bytes)
 *   bytes 9-264    data memory ("m" reads, "M" writes)
 *   bytes 265-1288 EEPROM ("d" reads, "D" writes)
 *   byte 1289      the last command written at data address 0 (the PV open test: 0x64 on, 0 off)
 * Data addresses 0 and 1 are command registers when written, live values (the rpm) when read:
 * "M" at address 0 goes to byte 1289, and "M" at address 1 clears the PV error (address 14).
 * Every access goes to the file at once. No variable or no file: no cable is found. The file
 * removed while open: the cable is pulled.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define FT_OK 0
#define FT_INVALID_HANDLE 1
#define FT_DEVICE_NOT_FOUND 2
#define FT_IO_ERROR 4

#define IDENT_SIZE 9
#define DATA_BASE 9
#define DATA_SIZE 256
#define EEP_BASE (DATA_BASE + DATA_SIZE)
#define EEP_SIZE 1024
#define COMMAND_BYTE (EEP_BASE + EEP_SIZE)
#define PV_OPEN_COMMAND 0
#define PV_ERROR_RESET 1
#define PV_ERROR 14

#define HANDLE 1

static int opened;
static unsigned char queue[512];
static int queueLength;
/* what the next byte from the program means: a command, or the byte that a command waits for */
static enum { COMMAND, ADDRESS_LOW, ADDRESS_HIGH, EEPROM_BYTE, DATA_BYTE } expecting = COMMAND;
static unsigned int address;

static const char *board(void)
{
    return getenv("FTD2XX_BOARD");
}

static int present(void)
{
    FILE *f;
    if (board() == NULL || (f = fopen(board(), "rb")) == NULL)
        return 0;
    fclose(f);
    return 1;
}

static int valid(int handle)
{
    return opened && handle == HANDLE;
}

/* reads count bytes of the board file from offset into the queue; a short file reads as 0xFF */
static void answer(long offset, int count)
{
    FILE *f = fopen(board(), "rb");
    int got = 0;
    if (f != NULL) {
        if (fseek(f, offset, SEEK_SET) == 0)
            got = (int)fread(queue + queueLength, 1, count, f);
        fclose(f);
    }
    memset(queue + queueLength + got, 0xFF, count - got);
    queueLength += count;
}

static void store(long offset, unsigned char value)
{
    FILE *f = fopen(board(), "r+b");
    if (f == NULL)
        return;
    if (fseek(f, offset, SEEK_SET) == 0)
        fwrite(&value, 1, 1, f);
    fclose(f);
}

static void acknowledge(void)
{
    queue[queueLength++] = '=';
}

/* the unit's side of the protocol that AVRcommand_mod.vb speaks, one received byte at a time */
static void receive(unsigned char b)
{
    switch (expecting) {
    case ADDRESS_LOW:
        address = b;
        expecting = ADDRESS_HIGH;
        return;
    case ADDRESS_HIGH:
        address |= (unsigned int)b << 8;
        expecting = COMMAND;
        return;
    case EEPROM_BYTE:
        if (address < EEP_SIZE)
            store(EEP_BASE + address, b);
        address++;
        expecting = COMMAND;
        return;
    case DATA_BYTE:
        if (address == PV_OPEN_COMMAND)
            store(COMMAND_BYTE, b);
        else if (address == PV_ERROR_RESET)
            store(DATA_BASE + PV_ERROR, 0);
        else if (address < DATA_SIZE)
            store(DATA_BASE + address, b);
        address++;
        expecting = COMMAND;
        return;
    case COMMAND:
        break;
    }
    if (queueLength > (int)sizeof queue - 16)
        return;
    switch (b) {
    case 'Q':
    case 'A':
        acknowledge();
        break;
    case 'i':
        acknowledge();
        answer(0, IDENT_SIZE);
        break;
    case 'a':
        acknowledge();
        expecting = ADDRESS_LOW;
        break;
    case 'd':
        acknowledge();
        answer(address < EEP_SIZE ? EEP_BASE + address : -1, 1);
        address++;
        break;
    case 'm':
        acknowledge();
        answer(address < DATA_SIZE ? DATA_BASE + address : -1, 1);
        address++;
        break;
    case 'D':
        acknowledge();
        expecting = EEPROM_BYTE;
        break;
    case 'M':
        acknowledge();
        expecting = DATA_BYTE;
        break;
    }
}

/* Windows-1252 bytes 0x80-0x9F as Unicode; every other byte is its own code point */
static const unsigned short cp1252[32] = {
    0x20AC, 0x81, 0x201A, 0x0192, 0x201E, 0x2026, 0x2020, 0x2021,
    0x02C6, 0x2030, 0x0160, 0x2039, 0x0152, 0x8D, 0x017D, 0x8F,
    0x90, 0x2018, 0x2019, 0x201C, 0x201D, 0x2022, 0x2013, 0x2014,
    0x02DC, 0x2122, 0x0161, 0x203A, 0x0153, 0x9D, 0x017E, 0x0178};

static unsigned char windows1252(unsigned int codePoint)
{
    int i;
    for (i = 0; i < 32; i++)
        if (cp1252[i] == codePoint)
            return (unsigned char)(0x80 + i);
    return (unsigned char)codePoint;
}

/* one UTF-8 character from *p, which moves past it */
static unsigned int utf8(const unsigned char **p)
{
    const unsigned char *s = *p;
    unsigned int c = *s++;
    int more = c >= 0xF0 ? 3 : c >= 0xE0 ? 2 : c >= 0xC0 ? 1 : 0;
    if (more)
        c &= 0x3F >> more;
    while (more-- > 0 && (*s & 0xC0) == 0x80)
        c = (c << 6) | (*s++ & 0x3F);
    *p = s;
    return c;
}

int FT_Open(int deviceNumber, int *pHandle)
{
    opened = deviceNumber == 0 && present();
    if (!opened)
        return FT_DEVICE_NOT_FOUND;
    queueLength = 0;
    expecting = COMMAND;
    *pHandle = HANDLE;
    return FT_OK;
}

int FT_SetBaudRate(int handle, int baudRate)
{
    (void)baudRate;
    return valid(handle) ? FT_OK : FT_INVALID_HANDLE;
}

int FT_SetDataCharacteristics(int handle, unsigned char wordLength, unsigned char stopBits, unsigned char parity)
{
    (void)wordLength, (void)stopBits, (void)parity;
    return valid(handle) ? FT_OK : FT_INVALID_HANDLE;
}

int FT_SetRts(int handle)
{
    return valid(handle) ? FT_OK : FT_INVALID_HANDLE;
}

int FT_SetTimeouts(int handle, int readTimeout, int writeTimeout)
{
    (void)readTimeout, (void)writeTimeout;
    return valid(handle) ? FT_OK : FT_INVALID_HANDLE;
}

int FT_GetModemStatus(int handle, unsigned int *pModemStatus)
{
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    *pModemStatus = present() ? 0x10 : 0;
    return FT_OK;
}

int FT_GetStatus(int handle, unsigned int *rxBytes, unsigned int *txBytes, unsigned int *eventDWord)
{
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    if (!present()) {
        opened = 0;
        return FT_IO_ERROR;
    }
    *rxBytes = queueLength;
    *txBytes = 0;
    *eventDWord = 0;
    return FT_OK;
}

int FT_Purge(int handle, int mask)
{
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    if (mask & 1)
        queueLength = 0;
    return FT_OK;
}

/* The program hands its bytes over as a UTF-8 string (Chr under Windows-1252, marshalled as
 * LPStr): each character becomes its Windows-1252 byte again, and Chr(0) an empty string. */
int FT_Write(int handle, const char *buffer, unsigned int size, unsigned int *written)
{
    const unsigned char *p = (const unsigned char *)buffer;
    unsigned int i;
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    if (!present())
        return FT_IO_ERROR;
    for (i = 0; i < size; i++)
        receive(*p ? windows1252(utf8(&p)) : 0);
    *written = size;
    return FT_OK;
}

/* hands out what is queued, at most size bytes; fewer bytes with FT_OK is the read timeout */
int FT_Read(int handle, unsigned char *buffer, unsigned int size, unsigned int *returned)
{
    unsigned int n;
    if (!valid(handle))
        return FT_INVALID_HANDLE;
    n = size < (unsigned int)queueLength ? size : (unsigned int)queueLength;
    memcpy(buffer, queue, n);
    memmove(queue, queue + n, queueLength - n);
    queueLength -= n;
    *returned = n;
    return FT_OK;
}

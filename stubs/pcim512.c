/*
 * Stand-in for "pcim512.dll", the driver of the PCI-M512 board (512 KiB SRAM, 16-bit DI/DO).
 * The board cannot be had here: this library keeps each board's state in memory for the life
 * of the process. Boards are numbered from 1; PCIM512_BOARDS says how many (default 2).
 * A loopback cable ties each board's DI to its own DO.
 */
#include <stdlib.h>
#include <string.h>

enum { NoError = 0, DriverNoOpen = 2, ActiveFlagEndOfQueue = 15, BoardNoIsZero = 16, BoardNoExceedFindBoards = 17 };
#define SRAM_SIZE (512 * 1024)
#define MAX_BOARDS 16

static struct board {
    int open;
    unsigned short dout;
    unsigned char sram[SRAM_SIZE];
} boards[MAX_BOARDS];

static int board_count(void)
{
    const char *s = getenv("PCIM512_BOARDS");
    int n = s ? atoi(s) : 2;
    return n < 0 ? 0 : n > MAX_BOARDS ? MAX_BOARDS : n;
}

static int check_board(int no)
{
    if (no == 0) return BoardNoIsZero;
    if (no < 0 || no > board_count()) return BoardNoExceedFindBoards;
    return NoError;
}

/* A board that exists and is open, else its error code; *b is set on success. */
static int open_board(int no, struct board **b)
{
    int rc = check_board(no);
    if (rc) return rc;
    if (!boards[no - 1].open) return DriverNoOpen;
    *b = &boards[no - 1];
    return NoError;
}

static int sram_at(int no, int offset, int width, unsigned char **p)
{
    struct board *b;
    int rc = open_board(no, &b);
    if (rc) return rc;
    if (offset < 0 || offset > SRAM_SIZE - width) return ActiveFlagEndOfQueue;
    *p = b->sram + offset;
    return NoError;
}

float PCIM512_FloatSub(float a, float b) { return a - b; }
short PCIM512_ShortSub(short a, short b) { return (short)(a - b); }
int PCIM512_IntSub(int a, int b) { return (int)((unsigned)a - (unsigned)b); }

int PCIM512_GetDllVersion(void) { return 0x100; }
int PCIM512_DriverInit(void) { return NoError; }
int PCIM512_DetectBoards(void) { return board_count(); }

int PCIM512_ReadBoardId(int no, int *vendor, int *device, int *subVendor, int *subDevice)
{
    int rc = check_board(no);
    if (rc) return rc;
    *vendor = 0x10b5;
    *device = 0x9050;
    *subVendor = 0x2129;
    *subDevice = 0x0512;
    return NoError;
}

int PCIM512_ReadBoardExtId(int no) { return check_board(no); }
int PCIM512_ReadBoardVersion(int no) { return check_board(no) ? 0 : 1; }

int PCIM512_OpenBoard(int no, int intEnable)
{
    int rc = check_board(no);
    (void)intEnable;
    if (rc) return rc;
    boards[no - 1].open = 1;
    return NoError;
}

int PCIM512_ReadBoardStatus(int no)
{
    int rc = check_board(no);
    if (rc) return rc;
    return boards[no - 1].open ? 0x02 : 0;
}

int PCIM512_CloseBoard(int no)
{
    int rc = check_board(no);
    if (rc) return rc;
    boards[no - 1].open = 0;
    return NoError;
}

int PCIM512_CloseAll(void)
{
    for (int i = 0; i < MAX_BOARDS; i++) boards[i].open = 0;
    return NoError;
}

int PCIM512_WriteSramByte(int no, int offset, unsigned char data)
{
    unsigned char *p;
    int rc = sram_at(no, offset, 1, &p);
    if (!rc) p[0] = data;
    return rc;
}

int PCIM512_WriteSramWord(int no, int offset, int data)
{
    unsigned char *p;
    int rc = sram_at(no, offset, 2, &p);
    if (!rc) { p[0] = data & 0xff; p[1] = (data >> 8) & 0xff; }
    return rc;
}

int PCIM512_WriteSramDword(int no, int offset, int data)
{
    unsigned char *p;
    int rc = sram_at(no, offset, 4, &p);
    for (int i = 0; !rc && i < 4; i++) p[i] = ((unsigned)data >> (8 * i)) & 0xff;
    return rc;
}

int PCIM512_ReadSramByte(int no, int offset, unsigned char *data)
{
    unsigned char *p;
    int rc = sram_at(no, offset, 1, &p);
    if (!rc) *data = p[0];
    return rc;
}

/* Word-wide results are written as 16 bits: the callers declare them Short or Integer. */
int PCIM512_ReadSramWord(int no, int offset, unsigned short *data)
{
    unsigned char *p;
    int rc = sram_at(no, offset, 2, &p);
    if (!rc) *data = (unsigned short)(p[0] | p[1] << 8);
    return rc;
}

int PCIM512_ReadSramDword(int no, int offset, unsigned int *data)
{
    unsigned char *p;
    int rc = sram_at(no, offset, 4, &p);
    if (!rc) *data = p[0] | p[1] << 8 | p[2] << 16 | (unsigned)p[3] << 24;
    return rc;
}

int PCIM512_WriteToDo(int no, int data)
{
    struct board *b;
    int rc = open_board(no, &b);
    if (!rc) b->dout = (unsigned short)data;
    return rc;
}

int PCIM512_ReadFromDi(int no, unsigned short *data)
{
    struct board *b;
    int rc = open_board(no, &b);
    if (!rc) *data = b->dout;
    return rc;
}

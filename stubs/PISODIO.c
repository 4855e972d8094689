/*
 * Stand-in for "PISODIO.dll", the driver of the PISO digital I/O boards (PISO-730, PISO-730A,
 * PISO-P8R8, PISO-P32A32, PISO-P32C32). The boards cannot be had here: their I/O space is kept
 * in memory. PISODIO_BOARDS says how many boards of each type there are (default 2).
 *  - Writing 1 at base + 0 enables a board's I/O; until then its outputs stay off.
 *  - DO ports sit at base + 0xC0 + 4n and a loopback cable ties the DI port at the same address
 *    to them: a driven input reads 1, but 0 on the PISO-P32A32 and PISO-P32C32.
 *  - DO-0 (bit 0 at base + 0xC8) is wired to the interrupt input: each high-then-low pulse on
 *    an armed board counts one interrupt and sets the event given to PISODIO_IntInstall.
 */
#include <stdlib.h>

unsigned SetEvent(unsigned h);

enum { NoError = 0, DriverOpenError = 1, ExceedBoardNumber = 2, FindBoardError = 3 };
#define TYPES 5
#define MAX_BOARDS 8
#define PORTS 4

static const unsigned card_ids[TYPES] = { 0x800840, 0x800880, 0x800830, 0x800870, 0x800820 };
static const int inverted_input[TYPES] = { 0, 0, 0, 1, 1 };

static struct board { int enabled; unsigned char dout[PORTS]; } boards[TYPES][MAX_BOARDS];
static int current = -1;                       /* card type of the last SearchCard */
static int armed_type = -1, armed_board;
static unsigned armed_event, int_count;

static int board_count(void)
{
    const char *s = getenv("PISODIO_BOARDS");
    int n = s ? atoi(s) : 2;
    return n < 0 ? 0 : n > MAX_BOARDS ? MAX_BOARDS : n;
}

static unsigned base_of(int type, int board) { return 0xC000 + (type * MAX_BOARDS + board) * 0x100; }

/* The board whose I/O space holds addr, and the offset in it; NULL if none. */
static struct board *owner(unsigned addr, int *type, int *board, unsigned *offset)
{
    if (addr < 0xC000) return NULL;
    unsigned slot = (addr - 0xC000) / 0x100;
    *type = slot / MAX_BOARDS;
    *board = slot % MAX_BOARDS;
    *offset = (addr - 0xC000) % 0x100;
    return (*type < TYPES && *board < board_count()) ? &boards[*type][*board] : NULL;
}

static unsigned char driven(struct board *b, int port) { return b->enabled ? b->dout[port] : 0; }

short PISODIO_DriverInit(void) { return NoError; }

void PISODIO_DriverClose(void)
{
    armed_type = -1;
}

short PISODIO_SearchCard(short *boards_found, unsigned id)
{
    for (int t = 0; t < TYPES; t++)
        if (card_ids[t] == id) {
            current = t;
            *boards_found = (short)board_count();
            return NoError;
        }
    *boards_found = 0;
    return FindBoardError;
}

short PISODIO_GetConfigAddressSpace(short board, unsigned *base, unsigned short *irq, unsigned short *subVendor,
                                    unsigned short *subDevice, unsigned short *subAux, unsigned short *slotBus,
                                    unsigned short *slotDevice)
{
    if (current < 0) return FindBoardError;
    if (board < 0 || board >= board_count()) return ExceedBoardNumber;
    unsigned id = card_ids[current];
    *base = base_of(current, board);
    *irq = (unsigned short)(5 + board);
    *subVendor = (id >> 16) & 0xFF;
    *subDevice = (id >> 8) & 0xFF;
    *subAux = id & 0xFF;
    *slotBus = 1;
    *slotDevice = (unsigned short)(current * MAX_BOARDS + board);
    return NoError;
}

void PISODIO_OutputByte(unsigned addr, unsigned short value)
{
    int type, board;
    unsigned offset;
    struct board *b = owner(addr, &type, &board, &offset);
    if (!b) return;
    if (offset == 0) { b->enabled = value & 1; return; }
    if (offset < 0xC0 || offset >= 0xC0 + 4 * PORTS || offset % 4) return;
    int port = (offset - 0xC0) / 4, was_high = driven(b, 2) & 1;
    b->dout[port] = (unsigned char)value;
    if (port == 2 && was_high && !(driven(b, 2) & 1) && type == armed_type && board == armed_board) {
        int_count++;
        SetEvent(armed_event);
    }
}

short PISODIO_InputByte(unsigned addr)
{
    int type, board;
    unsigned offset;
    struct board *b = owner(addr, &type, &board, &offset);
    if (!b) return 0xFF;
    if (offset == 0) return (short)b->enabled;
    if (offset < 0xC0 || offset >= 0xC0 + 4 * PORTS || offset % 4) return 0;
    unsigned char v = driven(b, (offset - 0xC0) / 4);
    return (short)(inverted_input[type] ? (unsigned char)~v : v);
}

short PISODIO_IntResetCount(void)
{
    int_count = 0;
    return NoError;
}

short PISODIO_IntInstall(short board, unsigned *event, short source, short mode)
{
    (void)source; (void)mode;
    if (current < 0) return FindBoardError;
    if (board < 0 || board >= board_count()) return ExceedBoardNumber;
    armed_type = current;
    armed_board = board;
    armed_event = *event;
    return NoError;
}

short PISODIO_IntGetCount(unsigned *count)
{
    *count = int_count;
    return NoError;
}

short PISODIO_IntRemove(void)
{
    armed_type = -1;
    return NoError;
}

/*
 * Stand-in for "PISODA2.dll", the driver of the PISO-DA2 two-channel analog output board. The
 * boards cannot be had here: their jumpers, outputs and EEPROM are kept in memory, and each
 * output driven is written as a line on standard error, since no meter is attached.
 * PISODA2_BOARDS says how many boards there are (default 2); PISODA2_JUMPERS gives each board's
 * jumper byte, comma-separated (default 0x06,0x3A: board 0 channel 1 UP 5 V 0-20 mA, channel 2
 * BP 10 V; board 1 channel 1 BP 5 V, channel 2 UP 5 V 4-20 mA).
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

enum { NoError = 0, BoardNotFound = 1, BoardNotActive = 2, BadChannel = 3, OutOfRange = 4, NoCurrentOutput = 5 };
#define MAX_BOARDS 8
#define EEP_WORDS 64

static struct board { int active, eep_ready; unsigned short eep[EEP_WORDS]; } boards[MAX_BOARDS];

static int board_count(void)
{
    const char *s = getenv("PISODA2_BOARDS");
    int n = s ? atoi(s) : 2;
    return n < 0 ? 0 : n > MAX_BOARDS ? MAX_BOARDS : n;
}

static unsigned char jumper_of(int no)
{
    const char *s = getenv("PISODA2_JUMPERS");
    char *end;
    unsigned long v = no == 0 ? 0x06 : no == 1 ? 0x3A : 0x00;
    for (int i = 0; s && *s; i++) {
        unsigned long x = strtoul(s, &end, 0);
        if (end == s) break;
        if (i == no) { v = x; break; }
        s = *end == ',' ? end + 1 : end;
    }
    return (unsigned char)v;
}

static int check(int no)
{
    if (no < 0 || no >= board_count()) return BoardNotFound;
    return boards[no].active ? NoError : BoardNotActive;
}

short PISODA_TotalBoard(void) { return (short)board_count(); }

short PISODA_ActiveBoard(int no)
{
    if (no < 0 || no >= board_count()) return BoardNotFound;
    boards[no].active = 1;
    return NoError;
}

short PISODA_CloseBoard(int no)
{
    int rc = check(no);
    if (!rc) boards[no].active = 0;
    return rc;
}

short PISODA_ReadJumper(int no, unsigned char *jumper)
{
    int rc = check(no);
    if (!rc) *jumper = jumper_of(no);
    return rc;
}

/* Channel 1 or 2; type 0 volts, 1 mA (only on a channel jumpered UP and 5 V). */
short PISODA_DA(int no, int channel, int type, float value)
{
    int rc = check(no);
    if (rc) return rc;
    if (channel != 1 && channel != 2) return BadChannel;
    unsigned j = (jumper_of(no) >> (3 * (channel - 1))) & 7;
    int up = j & 4, five = j & 2, from4 = j & 1;
    double lo, hi;
    if (type == 1) {
        if (!up || !five) return NoCurrentOutput;
        lo = from4 ? 4 : 0;
        hi = 20;
    } else {
        hi = five ? 5 : 10;
        lo = up ? 0 : -hi;
    }
    if (value < lo || value > hi) return OutOfRange;
    int code = (int)((value - lo) / (hi - lo) * 4095 + 0.5);
    fprintf(stderr, "PISO-DA2 board %d channel %d: %.3f %s (code %d)\n", no, channel, value, type == 1 ? "mA" : "V", code);
    return NoError;
}

/* Words 0-15 hold the board's calibration data from the start; the rest start blank. */
static struct board *eeprom(int no)
{
    struct board *b = &boards[no];
    if (!b->eep_ready) {
        for (int i = 0; i < EEP_WORDS; i++)
            b->eep[i] = i < 16 ? (unsigned short)(0x0800 + (no * 37 + i * 11) % 64) : 0xFFFF;
        b->eep_ready = 1;
    }
    return b;
}

short PISODA_ReadEEP(int no, unsigned short *data)
{
    int rc = check(no);
    if (!rc) memcpy(data, eeprom(no)->eep, sizeof eeprom(no)->eep);
    return rc;
}

short PISODA_WriteEEP(int no, const unsigned short *data)
{
    int rc = check(no);
    if (!rc) memcpy(eeprom(no)->eep, data, sizeof eeprom(no)->eep);
    return rc;
}

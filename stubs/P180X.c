/*
 * Stand-in for "P180X.dll", the driver of the PCI-180X multi-function boards (12-bit A/D with
 * 32 inputs, D/A, MagicScan). The boards cannot be had here: this library keeps their state in
 * memory for the life of the process and computes every sample from a model of the wiring that
 * the programs' help texts describe:
 *  - each analog input carries its own external sine wave (amplitude and frequency differ from
 *    channel to channel); in the M functions analog output 0 is wired to analog input 0;
 *  - the sampling-rate argument divides an 8 MHz clock, successive samples of a scan step
 *    through its channels, and each board's time runs on from one acquisition to the next.
 * Boards are numbered from 0; P180X_BOARDS says how many (default 2).
 */
#include <math.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>

enum { NoError = 0, BoardNotFound = 1, BadArgument = 2, NotStarted = 3, AdAlarm = 4 };
enum { StatusDone = 0x80, StatusFault = 8 };
#define CLOCK_HZ 8000000.0
#define MAX_BOARDS 16
#define MAX_SLOTS 48

/* Full span of each range index, L cards (row 0) and H cards (row 1, config + 16). */
static const double span_table[2][12] = {
    { 10, 5, 2.5, 1.25, 20, 10, 5, 2.5, 5, 2.5, 1.25, 0.625 },
    { 10, 1, 0.1, 0.01, 20, 2, 0.2, 0.02, 5, 0.5, 0.05, 0.005 }
};

static double board_time[MAX_BOARDS];   /* seconds of signal each board has run through */
static int active = -1, previous = -1;
static short poll_channel, poll_config, poll_delay;

static int board_count(void)
{
    const char *s = getenv("P180X_BOARDS");
    int n = s ? atoi(s) : 2;
    return n < 0 ? 0 : n > MAX_BOARDS ? MAX_BOARDS : n;
}

static double now(void)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return ts.tv_sec + ts.tv_nsec / 1e9;
}

/* The external signal on an input of a board at time t. */
static double external(int board, int ch, double t)
{
    double amp = 2.0 + 0.35 * (ch % 8), hz = 137.0 * (1 + ch % 8);
    return amp * sin(2 * M_PI * hz * t + 0.5 * board + 0.3 * ch);
}

static void range_of(short config, double *lo, double *hi)
{
    int index = (config & 15) % 12;
    double span = span_table[(config & 16) ? 1 : 0][index];
    *lo = index < 8 ? -span / 2 : 0;
    *hi = index < 8 ? span / 2 : span;
}

/* 12-bit A/D: the voltage across the range onto 0..4095, clipped at its ends. */
static int to_code(double v, short config)
{
    double lo, hi;
    range_of(config, &lo, &hi);
    long code = lround((v - lo) / (hi - lo) * 4095);
    return code < 0 ? 0 : code > 4095 ? 4095 : (int)code;
}

static double to_volts(int code, short config)
{
    double lo, hi;
    range_of(config, &lo, &hi);
    return lo + code * (hi - lo) / 4095;
}

static double sample_rate(short rate) { return CLOCK_HZ / rate; }

/* The scanned channels of a 32-entry status table in ascending order; their count. */
static int scan_list(const short *status, int *chans)
{
    int n = 0;
    for (int c = 0; c < 32; c++)
        if (status[c] == 1) chans[n++] = c;
    return n;
}

short P180X_DriverInit(short *total)
{
    *total = (short)board_count();
    return NoError;
}

short P180X_DriverClose(void)
{
    active = previous = -1;
    return NoError;
}

short P180X_ActiveBoard(short board)
{
    if (board < 0 || board >= board_count()) return BoardNotFound;
    if (board != active) previous = active;
    active = board;
    return NoError;
}

/* ---- polling ---- */

short P180X_SetChannelConfig(short channel, short config)
{
    if (active < 0) return BoardNotFound;
    if (channel < 0 || channel > 31) return BadArgument;
    poll_channel = channel;
    poll_config = config;
    return NoError;
}

short P180X_DelayUs(short us)
{
    if (us < 0) return BadArgument;
    poll_delay = us;
    return NoError;
}

/* Each reading takes the settling delay plus a 2 us conversion. */
short P180X_AdsPolling(float *buffer, short count)
{
    if (active < 0) return BoardNotFound;
    double step = (poll_delay + 2) * 1e-6;
    for (int k = 0; k < count; k++) {
        double v = external(active, poll_channel, board_time[active] + k * step);
        buffer[k] = (float)to_volts(to_code(v, poll_config), poll_config);
    }
    board_time[active] += count * step;
    return NoError;
}

/* ---- continuous capture, card slots 0 and 1 ---- */

static struct capture {
    int running, board, n, count, chans[32];
    short config[32];
    double rate, started, t0;
    long delivered;                     /* blocks handed to the program */
} card[2];

static short start_scan(int slot, short rate, const short *status, const short *config, short count)
{
    struct capture *c = &card[slot];
    if (active < 0) return BoardNotFound;
    if (rate <= 0 || count <= 0) return BadArgument;
    int n = scan_list(status, c->chans);
    if (n == 0) return BadArgument;
    for (int i = 0; i < n; i++) c->config[i] = config[c->chans[i]];
    c->n = n;
    c->count = count;
    c->board = active;
    c->rate = sample_rate(rate);
    c->started = now();
    c->t0 = board_time[active];
    c->delivered = 0;
    c->running = 1;
    return NoError;
}

/* 0 and both buffers filled once a new block has been taken; 1 while none is ready. */
static short read_status(int slot, short *raw, short *wave, int *taken, int *remaining, short *status)
{
    struct capture *c = &card[slot];
    if (!c->running) {
        *taken = *remaining = 0;
        *status = StatusFault;
        return NotStarted;
    }
    long block = (long)c->n * c->count;
    long samples = (long)((now() - c->started) * c->rate);
    long blocks = samples / block;
    *status = 0;
    if (blocks <= c->delivered) {
        *taken = (int)(samples % block);
        *remaining = (int)(block - *taken);
        return 1;
    }
    long first = (blocks - 1) * block;     /* the newest whole block */
    for (long k = 0; k < block; k++) {
        int i = (int)(k % c->n), j = (int)(k / c->n);
        double t = c->t0 + (first + k) / c->rate;
        short code = (short)to_code(external(c->board, c->chans[i], t), c->config[i]);
        raw[k] = code;
        wave[i * c->count + j] = code;
    }
    c->delivered = blocks;
    *taken = (int)block;
    *remaining = 0;
    return NoError;
}

static short stop_scan(int slot)
{
    struct capture *c = &card[slot];
    if (c->running)
        board_time[c->board] = c->t0 + c->delivered * (double)c->n * c->count / c->rate;
    c->running = 0;
    return NoError;
}

short P180X_Card0_StartScan(short rate, short *status, short *config, short count) { return start_scan(0, rate, status, config, count); }
short P180X_Card1_StartScan(short rate, short *status, short *config, short count) { return start_scan(1, rate, status, config, count); }
short P180X_Card0_ReadStatus(short *raw, short *wave, int *taken, int *remaining, short *status) { return read_status(0, raw, wave, taken, remaining, status); }
short P180X_Card1_ReadStatus(short *raw, short *wave, int *taken, int *remaining, short *status) { return read_status(1, raw, wave, taken, remaining, status); }
short P180X_Card0_Stop(void) { return stop_scan(0); }
short P180X_Card1_Stop(void) { return stop_scan(1); }

/* ---- Function A: a scan on each of the last two boards activated ---- */

static double funa_done_at = -1;

/* Fills buffer with count codes in scan order; returns the seconds it takes, or -1. */
static double scan_into(int board, short rate, const short *status, const short *config, short *buffer, int count)
{
    int chans[32], n = scan_list(status, chans);
    if (board < 0 || rate <= 0 || n == 0 || count < 0) return -1;
    double fs = sample_rate(rate);
    for (int k = 0; k < count; k++) {
        int ch = chans[k % n];
        buffer[k] = (short)to_code(external(board, ch, board_time[board] + k / fs), config[ch]);
    }
    board_time[board] += count / fs;
    return count / fs;
}

short P180X_FunA_Start(short rate0, short *status0, short *config0, short *buffer0, int count0,
                       short rate1, short *status1, short *config1, short *buffer1, int count1, short priority)
{
    (void)priority;
    int board0 = previous >= 0 ? previous : active;
    double d0 = scan_into(board0, rate0, status0, config0, buffer0, count0);
    double d1 = scan_into(active, rate1, status1, config1, buffer1, count1);
    if (d0 < 0 || d1 < 0) return BadArgument;
    funa_done_at = now() + (d0 > d1 ? d0 : d1);
    return NoError;
}

short P180X_FunA_ReadStatus(void)
{
    return (funa_done_at >= 0 && now() >= funa_done_at) ? StatusDone : 0;
}

short P180X_FunA_Stop(void)
{
    funa_done_at = -1;
    return NoError;
}

/* ---- M functions: D/A 0 drives input 0 on the A/D clock ---- */

/* The D/A sine of M_FUN_1 and M_FUN_3 at D/A point k: 0 V up to the amplitude, 0 V after it. */
static double da_sine(int k, short points, short periods, short amplitude)
{
    if (points <= 0 || k >= (long)points * periods) return 0;
    return amplitude / 2.0 * (1 + sin(2 * M_PI * (k % points) / points));
}

static int check_m(short clock, short count)
{
    if (active < 0) return BoardNotFound;
    return (clock <= 0 || count <= 0) ? BadArgument : NoError;
}

short P180X_M_FUN_1(short points, short periods, short amplitude, short clock, short count, short config,
                    float *buffer, float low, float high)
{
    int rc = check_m(clock, count), alarm = 0;
    if (rc) return rc;
    for (int k = 0; k < count; k++) {
        buffer[k] = (float)to_volts(to_code(da_sine(k, points, periods, amplitude), config), config);
        alarm |= buffer[k] < low || buffer[k] > high;
    }
    board_time[active] += count / sample_rate(clock);
    return alarm ? AdAlarm : NoError;
}

/* The D/A is 12-bit on +-5 V: code 2048 is 0 V. */
short P180X_M_FUN_2(short points, short periods, short *da, short clock, short count, short config, short *buffer)
{
    int rc = check_m(clock, count);
    if (rc) return rc;
    for (int k = 0; k < count; k++) {
        double v = (points > 0 && k < (long)points * periods) ? (da[k % points] - 2048) * 5.0 / 2048 : 0;
        buffer[k] = (short)to_code(v, config);
    }
    board_time[active] += count / sample_rate(clock);
    return NoError;
}

short P180X_M_FUN_3(short points, short periods, short amplitude, short clock, short count,
                    short *status, short *config, float *buffer, float low, float high)
{
    int chans[32], n = scan_list(status, chans), rc = check_m(clock, count), alarm = 0;
    if (rc) return rc;
    if (n == 0) return BadArgument;
    double fs = sample_rate(clock);
    for (long s = 0; s < (long)n * count; s++) {
        int i = (int)(s % n), j = (int)(s / n), ch = chans[i];
        double v = ch == 0 ? da_sine((int)s, points, periods, amplitude) : external(active, ch, board_time[active] + s / fs);
        float r = (float)to_volts(to_code(v, config[ch]), config[ch]);
        buffer[i * count + j] = r;
        alarm |= r < low || r > high;
    }
    board_time[active] += n * count / fs;
    return alarm ? AdAlarm : NoError;
}

/* ---- MagicScan ---- */

static struct slot {
    short channel, config, average, low, high, type;
    short *data;
} slots[MAX_SLOTS];
static int nslots;
static double scan_done_at = -1;
static short low_mask, high_mask;

short P180X_ClearScan(void)
{
    nslots = 0;
    low_mask = high_mask = 0;
    return NoError;
}

short P180X_AddToScan(short channel, short config, short average, short low, short high, short type)
{
    if (nslots >= MAX_SLOTS || channel < 0 || channel > 31 || type < 0 || type > 4) return BadArgument;
    struct slot *s = &slots[nslots++];
    s->channel = channel;
    s->config = config;
    s->average = average > 0 ? average : 1;
    s->low = low;
    s->high = high;
    s->type = type;
    s->data = NULL;
    return NoError;
}

short P180X_SaveScan(short slot, short *first)
{
    if (slot < 0 || slot >= nslots) return BadArgument;
    slots[slot].data = first;
    return NoError;
}

/* Sets the slot's alarm bits for one averaged value (types: 1 high, 2 low, 3 in, 4 out). */
static void check_alarm(int i, double v)
{
    struct slot *s = &slots[i];
    int over = v > s->high, under = v < s->low;
    if ((s->type == 1 || s->type == 4) && over) high_mask |= 1 << i;
    if ((s->type == 2 || s->type == 4) && under) low_mask |= 1 << i;
    if (s->type == 3 && !over && !under) { low_mask |= 1 << i; high_mask |= 1 << i; }
}

/* Scans every slot from sample 'first' on: count samples a slot, stored as count / average means. */
static short magic_scan(short rate, int count, double first, double wait)
{
    if (active < 0) return BoardNotFound;
    if (rate <= 0 || count <= 0 || nslots == 0) return BadArgument;
    double fs = sample_rate(rate), t0 = board_time[active] + first / fs;
    low_mask = high_mask = 0;
    for (int i = 0; i < nslots; i++) {
        struct slot *s = &slots[i];
        for (int m = 0; m < count / s->average; m++) {
            double sum = 0;
            for (int a = 0; a < s->average; a++) {
                long k = (long)(m * s->average + a) * nslots + i;
                sum += to_code(external(active, s->channel, t0 + k / fs), s->config);
            }
            short code = (short)lround(sum / s->average);
            if (s->data) s->data[m] = code;
            check_alarm(i, to_volts(code, s->config));
        }
    }
    board_time[active] = t0 + (double)count * nslots / fs;
    scan_done_at = now() + wait;
    return NoError;
}

short P180X_StartScan(short rate, int count, short priority)
{
    (void)priority;
    return magic_scan(rate, count, 0, rate > 0 ? (double)count * nslots / sample_rate(rate) : 0);
}

/* The trigger input fires 100 ms after the start; the samples just before it are kept. */
short P180X_StartScanPreTrg(short rate, int count, short priority)
{
    (void)priority;
    const double trigger = 0.1;
    if (rate <= 0) return BadArgument;
    double before = trigger * sample_rate(rate) - (double)count * nslots;
    return magic_scan(rate, count, before > 0 ? before : 0, trigger);
}

short P180X_ReadScanStatus(short *status, short *low, short *high)
{
    *status = (scan_done_at >= 0 && now() >= scan_done_at) ? StatusDone : 0;
    *low = low_mask;
    *high = high_mask;
    return NoError;
}

short P180X_StopMagicScan(void)
{
    scan_done_at = -1;
    return NoError;
}

/*
 * Stand-in for the Windows "kernel32" calls that the PISO digital I/O programs make (Sleep,
 * SleepEx, CreateEvent, SetEvent, WaitForSingleObject, CloseHandle): Windows events built on
 * POSIX threads. Handles are small positive integers. SetEvent serves the other stand-ins.
 */
#include <pthread.h>
#include <time.h>
#include <unistd.h>

#define MAX_EVENTS 256
#define WAIT_OBJECT_0 0
#define WAIT_TIMEOUT 0x102
#define WAIT_FAILED 0xFFFFFFFFu
#define INFINITE 0xFFFFFFFFu

static struct event { int used, manual, signaled; } events[MAX_EVENTS];
static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;
static pthread_cond_t changed = PTHREAD_COND_INITIALIZER;

static struct event *lookup(unsigned h)
{
    return (h >= 1 && h <= MAX_EVENTS && events[h - 1].used) ? &events[h - 1] : 0;
}

unsigned CreateEvent(unsigned attributes, unsigned manual, unsigned initial, unsigned name)
{
    (void)attributes; (void)name;
    unsigned h = 0;
    pthread_mutex_lock(&lock);
    for (int i = 0; i < MAX_EVENTS && !h; i++)
        if (!events[i].used) {
            events[i] = (struct event){ 1, manual != 0, initial != 0 };
            h = i + 1;
        }
    pthread_mutex_unlock(&lock);
    return h;
}

unsigned SetEvent(unsigned h)
{
    pthread_mutex_lock(&lock);
    struct event *e = lookup(h);
    if (e) e->signaled = 1;
    pthread_cond_broadcast(&changed);
    pthread_mutex_unlock(&lock);
    return e != 0;
}

unsigned WaitForSingleObject(unsigned h, unsigned ms)
{
    struct timespec until;
    clock_gettime(CLOCK_REALTIME, &until);
    until.tv_sec += ms / 1000;
    until.tv_nsec += (long)(ms % 1000) * 1000000;
    if (until.tv_nsec >= 1000000000) { until.tv_sec++; until.tv_nsec -= 1000000000; }
    unsigned rc = WAIT_TIMEOUT;
    pthread_mutex_lock(&lock);
    for (;;) {
        struct event *e = lookup(h);
        if (!e) { rc = WAIT_FAILED; break; }
        if (e->signaled) {
            if (!e->manual) e->signaled = 0;
            rc = WAIT_OBJECT_0;
            break;
        }
        if (ms == INFINITE) pthread_cond_wait(&changed, &lock);
        else if (pthread_cond_timedwait(&changed, &lock, &until)) break;
    }
    pthread_mutex_unlock(&lock);
    return rc;
}

unsigned CloseHandle(unsigned h)
{
    pthread_mutex_lock(&lock);
    struct event *e = lookup(h);
    if (e) e->used = 0;
    pthread_cond_broadcast(&changed);
    pthread_mutex_unlock(&lock);
    return e != 0;
}

void Sleep(unsigned ms) { usleep(ms * 1000u); }

unsigned SleepEx(unsigned ms, unsigned alertable)
{
    (void)alertable;
    usleep(ms * 1000u);
    return 0;
}

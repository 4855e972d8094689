/*
 * Stand-in for "EventAPC2.dll": RegisterApcFunc makes an auto-reset event (through the kernel32
 * stand-in), hands its handle back and starts a thread that waits on it and, each time the event
 * is set, calls the program's callback; RemoveApcFunc stops that thread.
 */
#include <pthread.h>
#include <stdlib.h>

unsigned CreateEvent(unsigned attributes, unsigned manual, unsigned initial, unsigned name);
unsigned SetEvent(unsigned h);
unsigned WaitForSingleObject(unsigned h, unsigned ms);

typedef void (*apc_func)(int param);

static struct apc {
    unsigned event;
    apc_func func;
    int param;
    volatile int stop;
    pthread_t thread;
    struct apc *next;
} *apcs;
static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;

static void *call(void *arg)
{
    struct apc *a = arg;
    a->func(a->param);
    return 0;
}

/* The callback runs on a short-lived thread, so this waiting thread never enters managed code
 * and does not keep the program's process alive after its window closes. */
static void *run(void *arg)
{
    struct apc *a = arg;
    pthread_t t;
    while (!a->stop)
        if (WaitForSingleObject(a->event, 100) == 0 && !a->stop && !pthread_create(&t, 0, call, a))
            pthread_join(t, 0);
    return 0;
}

int RegisterApcFunc(unsigned *event, apc_func func, int param)
{
    struct apc *a = calloc(1, sizeof *a);
    if (!a || !func || !(a->event = CreateEvent(0, 0, 0, 0))) { free(a); return 1; }
    a->func = func;
    a->param = param;
    if (pthread_create(&a->thread, 0, run, a)) { free(a); return 1; }
    pthread_mutex_lock(&lock);
    a->next = apcs;
    apcs = a;
    pthread_mutex_unlock(&lock);
    *event = a->event;
    return 0;
}

int RemoveApcFunc(unsigned *event)
{
    pthread_mutex_lock(&lock);
    struct apc **p = &apcs;
    while (*p && (*p)->event != *event) p = &(*p)->next;
    struct apc *a = *p;
    if (a) *p = a->next;
    pthread_mutex_unlock(&lock);
    if (!a) return 1;
    a->stop = 1;
    SetEvent(a->event);
    pthread_join(a->thread, 0);
    free(a);
    return 0;
}

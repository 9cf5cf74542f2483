/*
 * Stand-in for the measuring system's native driver MSCDLL.DLL.
 *
 * The real driver is a Windows DLL for a device that this machine lacks. This plain stand-in
 * simulates one device with the probes listed in Msc.cfg beside this library, so that the
 * program's own code can run. It exports only the functions the program calls, with the
 * parameter types of the Declare lines in src/cl_MscDll.vb.
 *
 * Msc.cfg, one line per probe on channel n (1...32):
 *   T<n> <value>                  a probe that stays at <value>
 *   T<n> <value> <step> <top>     a probe that climbs from <value> by <step> every millisecond
 *                                 up to <top> and then starts again from <value>
 * Other lines are ignored. Without Msc.cfg there is no device.
 *
 * Build: gcc -shared -fPIC -pthread -o MSCDLL.DLL mscdll.c
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <float.h>
#include <locale.h>
#include <pthread.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>
#include <unistd.h>

#define MSC_STATUS_SUCCESS 0u
#define MSC_STATUS_INVALID_HANDLE 0xF0000002u
#define MSC_STATUS_INVALID_PARAMS 0xF0000003u
#define MSC_STATUS_NO_DEVICES 0xF0000005u
#define MSC_STATUS_NOT_INITIALIZED 0xF0000006u
#define MSC_STATUS_ALREADY_INITIALIZED 0xF0000007u
#define MSC_STATUS_INVALID_CHANNEL_TYPE 0xF0000009u
#define MSC_STATUS_FUNCTION_NOT_ALLOWED 0xF0000100u
#define MSC_STATUS_NO_DATA_AVAILABLE 0xF0000200u
#define MSC_STATUS_BUFFER_TO_SHORT 0xF0000401u
#define MSC_STATUS_NOT_CONFIGERED 0xF0000801u
#define MSC_STATUS_ALREADY_RUNNING 0xF0000802u
#define MSC_STATUS_THREAD_NOT_STARTED 0xF0000803u
#define MSC_STATUS_NOT_IMPLEMENTED 0xF000FFFFu

#define API_VERSION 0x00010000u /* V1.0 */
#define DLL_VERSION 0x00000001u /* V0.1 */
#define DEVICE_HANDLE 1u
#define N_CHANNELS 32
#define MAX_FIELDS 40
#define STATIC_PERIOD_US 10000 /* static channels are refreshed every 10 ms */
#define N_BITIO_BYTES 16

enum { opcRSS = 0x05, opcSAbsT = 0x3A, opcRHS = 0x38, opcRS = 0x40, opcBIO = 0x42,
       opcWCL = 0x22, opcDT = 0x30, opcAT = 0x31, opcIT = 0x32, opcRSW = 0x44, opcDDM1 = 0x50, opcRDM1 = 0x60 };

struct probe { int present; int32_t value, step, top; };

/* A static channel: its send buffer and the window message posted after each refresh. */
struct static_channel {
    int set_up;
    const uint8_t *snd;
    uint32_t snd_size, rcv_size;
    intptr_t hwnd;
    uint32_t msg, wparam, lparam;
    uint8_t answer[4 * N_CHANNELS];
    uint32_t answer_size;
};

/* Mono's embedding API, exported by the mono executable that runs the program (weak: absent
 * elsewhere, and then no message is posted). The device's thread joins the program's own
 * application domain, whose window system gets the messages. */
extern void *mono_domain_get(void) __attribute__((weak));
extern void *mono_thread_attach(void *domain) __attribute__((weak));
extern void mono_thread_detach(void *thread) __attribute__((weak));
extern void *mono_image_loaded(const char *name) __attribute__((weak));
extern void *mono_class_from_name(void *image, const char *name_space, const char *name) __attribute__((weak));
extern void *mono_class_get_method_from_name(void *klass, const char *name, int param_count) __attribute__((weak));
extern void *mono_runtime_invoke(void *method, void *obj, void **params, void **exc) __attribute__((weak));

static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;
static struct probe probes[N_CHANNELS + 1];
static int n_devices, opened, initialized, started;
static int64_t start_us; /* the probes' time 0 */
static pthread_t thread;
static void *program_domain; /* the application domain that started the device */
static int64_t clock_offset_ms; /* device clock minus the machine's clock */
static struct static_channel statics[3]; /* opcRS, opcBIO, opcRHS */

/* Channel list 1, trigger 1, dynamic measurement 1 and the sub-channel buffers of opcRDM1. */
static struct {
    int list[N_CHANNELS], list_size;
    int trigger_defined, position, trigger_channel;
    double interval_us, divisor, distance, start, stop;
    int active, was_active, event;
    int64_t next_event_us, last_ms; /* time trigger: next event; position trigger: last ms seen */
    double last_position;
    int targets_met;                /* position trigger: events so far */
    int measurement_defined, measurement_was_active;
    uint32_t max_values, stored;
    int n_sub;
    uint8_t *buf[N_CHANNELS];
    uint32_t buf_size[N_CHANNELS];
} dyn;

static struct static_channel *static_channel(int32_t opcode)
{
    switch (opcode) {
    case opcRS: return &statics[0];
    case opcBIO: return &statics[1];
    case opcRHS: return &statics[2];
    }
    return NULL;
}

static int64_t now_us(void)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    return (int64_t)ts.tv_sec * 1000000 + ts.tv_nsec / 1000;
}

/* The probe's value at the given time in milliseconds. */
static int32_t probe_value(int ch, int64_t ms)
{
    const struct probe *p = &probes[ch];
    if (!p->present)
        return 0;
    if (p->step <= 0 || p->top <= p->value)
        return p->value;
    int64_t steps = ((int64_t)p->top - p->value) / p->step + 1;
    return (int32_t)(p->value + (ms % steps) * p->step);
}

static void put_le32(uint8_t *p, uint32_t v)
{
    for (int b = 0; b < 4; b++)
        p[b] = (uint8_t)(v >> (8 * b));
}

/* Computes a static channel's answer: the probes' values, their hardware status, or the inputs,
 * which are wired back to the outputs of the same number. */
static void refresh_static(struct static_channel *c, int64_t ms)
{
    memset(c->answer, 0, sizeof c->answer);
    if (c == &statics[0]) {
        for (int ch = 1; ch <= N_CHANNELS; ch++)
            put_le32(c->answer + 4 * (ch - 1), (uint32_t)probe_value(ch, ms));
        c->answer_size = 4 * N_CHANNELS;
    } else if (c == &statics[1]) {
        memcpy(c->answer, c->snd, c->snd_size < N_BITIO_BYTES ? c->snd_size : N_BITIO_BYTES);
        c->answer_size = N_BITIO_BYTES;
    } else {
        for (int ch = 1; ch <= N_CHANNELS; ch++)
            c->answer[ch - 1] = (uint8_t)probes[ch].present;
        c->answer_size = N_CHANNELS;
    }
    if (c->answer_size > c->rcv_size)
        c->answer_size = c->rcv_size;
}

/* Measurement 1 is full when it holds its values or a sub-channel buffer has no room left. */
static int measurement_full(void)
{
    if (dyn.stored >= dyn.max_values)
        return 1;
    for (int k = 0; k < dyn.n_sub; k++)
        if (dyn.buf[k] && (dyn.stored + 1) * 4 > dyn.buf_size[k])
            return 1;
    return 0;
}

static int measurement_active(void)
{
    return dyn.measurement_defined && dyn.active && !measurement_full();
}

/* A trigger event: each listed channel's value at that time goes into its sub-channel buffer. */
static void trigger_event(int64_t ms)
{
    dyn.event = 1;
    if (!measurement_active() || !dyn.n_sub)
        return;
    for (int k = 0; k < dyn.n_sub && k < dyn.list_size; k++)
        if (dyn.buf[k])
            put_le32(dyn.buf[k] + 4 * dyn.stored, (uint32_t)probe_value(dyn.list[k], ms));
    dyn.stored++;
}

/* Fires the events of trigger 1 up to the given time. */
static void run_trigger(int64_t now)
{
    if (!dyn.active)
        return;
    if (!dyn.position) {
        for (; dyn.next_event_us <= now; dyn.next_event_us += (int64_t)dyn.interval_us)
            trigger_event((dyn.next_event_us - start_us) / 1000);
        return;
    }
    /* The position is the channel's value divided by the divisor. An event fires where the
     * climbing position reaches start, then each further distance; the one at stop is the last.
     * Where a sawtooth falls back, it climbs anew from below. */
    for (int64_t ms = dyn.last_ms + 1; ms <= (now - start_us) / 1000 && dyn.active; ms++) {
        double position = probe_value(dyn.trigger_channel, ms) / dyn.divisor;
        double target = dyn.start + dyn.targets_met * dyn.distance;
        double below = position < dyn.last_position ? -DBL_MAX : dyn.last_position;
        while (dyn.active && below < target && position >= target) {
            trigger_event(ms);
            target = dyn.start + ++dyn.targets_met * dyn.distance;
            if (target > dyn.stop + dyn.distance * 1e-9)
                dyn.active = 0;
        }
        dyn.last_position = position;
        dyn.last_ms = ms;
    }
}

/* Bits of opcRSW: 0 trigger 1 active, 1 it was active, 2 it had an event, 4 measurement 1
 * active, 5 it was active, 6 a value is stored, 7 values are being read, 8 buffer full. */
static uint32_t software_status(void)
{
    int active = measurement_active();
    return (uint32_t)dyn.active | dyn.was_active << 1 | dyn.event << 2 | active << 4
         | dyn.measurement_was_active << 5 | (dyn.stored > 0) << 6 | (active && dyn.n_sub > 0) << 7
         | (dyn.measurement_defined && measurement_full()) << 8;
}

/* Posts a window message to the program's window through Mono's own message queue. */
static void post_message(intptr_t hwnd, int32_t msg, intptr_t wparam, intptr_t lparam)
{
    static void *method;
    void *args[4] = { &hwnd, &msg, &wparam, &lparam }, *exc = NULL;
    if (!method && mono_image_loaded) {
        void *image = mono_image_loaded("System.Windows.Forms");
        void *klass = image ? mono_class_from_name(image, "System.Windows.Forms", "XplatUI") : NULL;
        method = klass ? mono_class_get_method_from_name(klass, "PostMessage", 4) : NULL;
    }
    if (method)
        mono_runtime_invoke(method, NULL, args, &exc);
}

/* The device's own work from MSC_Start to MSC_Stop. */
static void *device_thread(void *arg)
{
    struct static_channel posts[3];
    void *mono_thread = program_domain ? mono_thread_attach(program_domain) : NULL;
    int64_t next_static = now_us();
    (void)arg;
    for (;;) {
        int n_posts = 0;
        pthread_mutex_lock(&lock);
        if (!started) {
            pthread_mutex_unlock(&lock);
            break;
        }
        int64_t now = now_us();
        if (now >= next_static) {
            for (int i = 0; i < 3; i++) {
                if (!statics[i].set_up)
                    continue;
                refresh_static(&statics[i], (now - start_us) / 1000);
                if (statics[i].hwnd)
                    posts[n_posts++] = statics[i];
            }
            next_static = now + STATIC_PERIOD_US;
        }
        run_trigger(now);
        pthread_mutex_unlock(&lock);
        for (int i = 0; i < n_posts; i++)
            post_message(posts[i].hwnd, (int32_t)posts[i].msg, posts[i].wparam, posts[i].lparam);
        usleep(1000);
    }
    if (mono_thread)
        mono_thread_detach(mono_thread);
    return NULL;
}

/* Reads Msc.cfg from this library's folder; returns the number of devices (0 or 1). */
static int read_config(void)
{
    Dl_info info;
    char path[4096];
    char line[256];
    memset(probes, 0, sizeof probes);
    if (!dladdr((void *)read_config, &info) || !info.dli_fname)
        return 0;
    snprintf(path, sizeof path, "%s", info.dli_fname);
    char *slash = strrchr(path, '/');
    size_t dir = slash ? (size_t)(slash + 1 - path) : 0;
    snprintf(path + dir, sizeof path - dir, "Msc.cfg");
    FILE *f = fopen(path, "r");
    if (!f)
        return 0;
    while (fgets(line, sizeof line, f)) {
        int ch, value, step, top;
        int n = sscanf(line, " T%d %d %d %d", &ch, &value, &step, &top);
        if (n < 2 || ch < 1 || ch > N_CHANNELS)
            continue;
        probes[ch].present = 1;
        probes[ch].value = value;
        probes[ch].step = n == 4 ? step : 0;
        probes[ch].top = n == 4 ? top : value;
    }
    fclose(f);
    return 1;
}

/* Splits "#a;b;c#" into its fields; returns their count, or -1 when it is not framed by '#'. */
static int split_command(const uint8_t *buf, uint32_t size, char *text, size_t text_size, char **fields)
{
    if (size < 2 || size >= text_size || buf[0] != '#' || buf[size - 1] != '#')
        return -1;
    memcpy(text, buf + 1, size - 2);
    text[size - 2] = 0;
    int n = 0;
    char *save = NULL;
    for (char *tok = strtok_r(text, ";", &save); tok && n < MAX_FIELDS; tok = strtok_r(NULL, ";", &save))
        fields[n++] = tok;
    return n;
}

/* Parses a whole decimal number into *out; returns 1 on success. */
static int parse_int(const char *s, long lo, long hi, long *out)
{
    char *end;
    long v = strtol(s, &end, 10);
    if (end == s || *end || v < lo || v > hi)
        return 0;
    *out = v;
    return 1;
}

/* Parses a decimal number, with '.' or ',' as its decimal point, into *out; returns 1 on success. */
static int parse_double(char *s, double *out)
{
    static locale_t c_locale;
    char *end;
    if (!c_locale)
        c_locale = newlocale(LC_ALL_MASK, "C", (locale_t)0);
    for (char *p = s; *p; p++)
        if (*p == ',')
            *p = '.';
    *out = strtod_l(s, &end, c_locale);
    return end != s && !*end;
}

/* Parses a channel name T1...T32 into *ch; returns 1 on success. */
static int parse_channel(const char *s, int *ch)
{
    long v;
    if (s[0] != 'T' || !parse_int(s + 1, 1, N_CHANNELS, &v))
        return 0;
    *ch = (int)v;
    return 1;
}

/* Answers one ASCII command. Returns the answer's error code (0 for success). */
static int ascii_command(uint8_t opcode, char **f, int n, char *answer, size_t answer_size)
{
    long v[8];
    if (n < 1 || strcmp(f[0], "1") != 0)
        return 1;
    switch (opcode) {
    case opcSAbsT: {
        static const long lo[8] = { 1, 1970, 1, 1, 0, 0, 0, 0 }, hi[8] = { 1, 9999, 12, 31, 23, 59, 59, 999 };
        if (n != 8)
            return 1;
        for (int i = 0; i < 8; i++)
            if (!parse_int(f[i], lo[i], hi[i], &v[i]))
                return 2;
        struct tm tm = { .tm_year = (int)v[1] - 1900, .tm_mon = (int)v[2] - 1, .tm_mday = (int)v[3],
                         .tm_hour = (int)v[4], .tm_min = (int)v[5], .tm_sec = (int)v[6] };
        clock_offset_ms = ((int64_t)timegm(&tm) - time(NULL)) * 1000 + v[7];
        return 0;
    }
    case opcRSS: {
        if (n != 1)
            return 1;
        size_t len = (size_t)snprintf(answer, answer_size, "#0;SIM");
        for (int ch = 1; ch <= N_CHANNELS && len < answer_size; ch++)
            if (probes[ch].present)
                len += (size_t)snprintf(answer + len, answer_size - len, ";T%d", ch);
        if (len < answer_size)
            snprintf(answer + len, answer_size - len, "#");
        return 0;
    }
    case opcWCL:
        if (n < 2 || n > N_CHANNELS + 1)
            return 1;
        for (int i = 1; i < n; i++)
            if (!parse_channel(f[i], &dyn.list[i - 1]))
                return 2;
        dyn.list_size = n - 1;
        return 0;
    case opcDT: {
        /* time: #1;T;*;1;<interval ms>;*;*#, position: #1;P;T<n>;<divisor>;<distance>;<start>;<stop># */
        double d[4] = { 0 };
        int ch = 0, position = n == 7 && strcmp(f[1], "P") == 0;
        if (n != 7 || (!position && strcmp(f[1], "T") != 0))
            return 1;
        for (int i = 0; i < 4; i++)
            if ((position || i == 1) && !parse_double(f[3 + i], &d[i]))
                return 2;
        if ((position && (!parse_channel(f[2], &ch) || d[0] == 0)) || d[1] * 1000 < 1)
            return 2;
        dyn.trigger_defined = 1;
        dyn.position = position;
        dyn.trigger_channel = ch;
        dyn.divisor = d[0];
        dyn.distance = d[1];
        dyn.start = d[2];
        dyn.stop = d[3];
        dyn.interval_us = d[1] * 1000;
        dyn.active = dyn.was_active = dyn.event = 0;
        return 0;
    }
    case opcAT:
    case opcIT:
        if (n != 1)
            return 1;
        if (opcode == opcIT) {
            dyn.active = 0;
            return 0;
        }
        if (!dyn.trigger_defined)
            return 3;
        int64_t now = now_us();
        dyn.active = dyn.was_active = 1;
        dyn.event = dyn.targets_met = 0;
        dyn.next_event_us = now + (int64_t)dyn.interval_us;
        dyn.last_ms = (now - start_us) / 1000;
        if (dyn.position)
            dyn.last_position = probe_value(dyn.trigger_channel, dyn.last_ms) / dyn.divisor;
        if (dyn.measurement_defined)
            dyn.measurement_was_active = 1;
        return 0;
    case opcDDM1:
        if (n != 4)
            return 1;
        if (strcmp(f[1], "1") != 0 || strcmp(f[2], "1") != 0 || !parse_int(f[3], 1, INT32_MAX, &v[0]))
            return 2;
        dyn.measurement_defined = 1;
        dyn.measurement_was_active = 0;
        dyn.max_values = (uint32_t)v[0];
        dyn.stored = 0;
        return 0;
    }
    return -1;
}

void MSC_GetVersion(uint32_t *ApiVersion, uint32_t *DllVersion)
{
    *ApiVersion = API_VERSION;
    *DllVersion = DLL_VERSION;
}

/* Enumeration itself succeeds; it counts one device with Msc.cfg and none without it. */
uint32_t MSC_EnumerateDevices(uint32_t *DeviceNumber)
{
    pthread_mutex_lock(&lock);
    if (!opened)
        n_devices = read_config();
    *DeviceNumber = (uint32_t)n_devices;
    pthread_mutex_unlock(&lock);
    return MSC_STATUS_SUCCESS;
}

uint32_t MSC_GetDeviceInfo(uint32_t Index, uint32_t *BusType, uint8_t *UniqueID)
{
    if (Index >= (uint32_t)n_devices)
        return MSC_STATUS_NO_DEVICES;
    *BusType = 1;
    snprintf((char *)UniqueID, 40, "SIM-MSC-%04u", Index + 1);
    return MSC_STATUS_SUCCESS;
}

uint32_t MSC_OpenDevice(uint32_t Index, uint32_t *Handle)
{
    if (Index >= (uint32_t)n_devices)
        return MSC_STATUS_NO_DEVICES;
    if (opened)
        return MSC_STATUS_FUNCTION_NOT_ALLOWED;
    opened = 1;
    *Handle = DEVICE_HANDLE;
    return MSC_STATUS_SUCCESS;
}

uint32_t MSC_InitDevice(uint32_t Handle)
{
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    if (initialized)
        return MSC_STATUS_ALREADY_INITIALIZED;
    initialized = 1;
    return MSC_STATUS_SUCCESS;
}

uint32_t MSC_Start(uint32_t Handle, uint32_t SndPeriod, uint32_t DisconnectTimeout, uint32_t RetryCount, uint32_t RespondsTimeout)
{
    (void)SndPeriod; (void)DisconnectTimeout; (void)RetryCount; (void)RespondsTimeout;
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    if (!initialized)
        return MSC_STATUS_NOT_INITIALIZED;
    if (started)
        return MSC_STATUS_ALREADY_RUNNING;
    started = 1;
    start_us = now_us();
    program_domain = mono_domain_get ? mono_domain_get() : NULL;
    if (pthread_create(&thread, NULL, device_thread, NULL) != 0) {
        started = 0;
        return MSC_STATUS_THREAD_NOT_STARTED;
    }
    return MSC_STATUS_SUCCESS;
}

uint32_t MSC_Stop(uint32_t Handle)
{
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    pthread_mutex_lock(&lock);
    int was_started = started;
    started = 0;
    pthread_mutex_unlock(&lock);
    if (was_started)
        pthread_join(thread, NULL);
    return MSC_STATUS_SUCCESS;
}

uint32_t MSC_CloseDevice(uint32_t Handle)
{
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    MSC_Stop(Handle);
    opened = initialized = 0;
    memset(statics, 0, sizeof statics);
    memset(&dyn, 0, sizeof dyn);
    return MSC_STATUS_SUCCESS;
}

uint32_t MSC_WriteCommand(uint32_t Handle, uint8_t OpCode, uint32_t SndBufferSize, const uint8_t *pucBuffer,
                          uint32_t RcvBufferSize, uint8_t *pucRcvBuffer, uint32_t *BytesReceived, uint32_t Timeout)
{
    char text[1024], answer[1024] = "", *fields[MAX_FIELDS];
    (void)Timeout;
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    if (!started)
        return MSC_STATUS_NOT_INITIALIZED;
    if (!pucBuffer || !pucRcvBuffer)
        return MSC_STATUS_INVALID_PARAMS;
    pthread_mutex_lock(&lock);
    int code = 0;
    uint32_t len = 4;
    if (OpCode == opcRSW) { /* binary: one byte sent, four answered */
        put_le32((uint8_t *)answer, software_status());
    } else {
        int n = split_command(pucBuffer, SndBufferSize, text, sizeof text, fields);
        code = n < 0 ? 1 : ascii_command(OpCode, fields, n, answer, sizeof answer);
        if (code > 0 || !answer[0])
            snprintf(answer, sizeof answer, "#%d#", code);
        len = (uint32_t)strlen(answer);
    }
    pthread_mutex_unlock(&lock);
    if (code < 0)
        return MSC_STATUS_NOT_IMPLEMENTED;
    if (len > RcvBufferSize)
        return MSC_STATUS_BUFFER_TO_SHORT;
    memcpy(pucRcvBuffer, answer, len);
    *BytesReceived = len;
    return MSC_STATUS_SUCCESS;
}

uint32_t MSC_SetupStaticChannel(uint32_t Handle, uint8_t OpCode, uint32_t SndBufferSize, const uint8_t *pucSndBuffer, uint32_t RcvBufferSize)
{
    struct static_channel *c = static_channel(OpCode);
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    if (!c || !pucSndBuffer || !SndBufferSize)
        return MSC_STATUS_INVALID_PARAMS;
    pthread_mutex_lock(&lock);
    c->set_up = 1;
    c->snd = pucSndBuffer;
    c->snd_size = SndBufferSize;
    c->rcv_size = RcvBufferSize;
    c->answer_size = 0;
    pthread_mutex_unlock(&lock);
    return MSC_STATUS_SUCCESS;
}

/* Opcode -1 registers the message for communication time-outs, which this device never has. */
uint32_t MSC_SetNotificationMessage(uint32_t Handle, int32_t OpCode, intptr_t hWnd, uint32_t MsgCode, uint32_t wParam, uint32_t lParam)
{
    struct static_channel *c = static_channel(OpCode);
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    if (OpCode == -1)
        return MSC_STATUS_SUCCESS;
    if (!c || !c->set_up)
        return MSC_STATUS_INVALID_PARAMS;
    pthread_mutex_lock(&lock);
    c->hwnd = hWnd;
    c->msg = MsgCode;
    c->wparam = wParam;
    c->lparam = lParam;
    pthread_mutex_unlock(&lock);
    return MSC_STATUS_SUCCESS;
}

uint32_t MSC_ReadStatic(uint32_t Handle, uint8_t OpCode, uint32_t BufferSize, uint8_t *Buffer, uint32_t *DataCount)
{
    struct static_channel *c = static_channel(OpCode);
    uint32_t status = MSC_STATUS_SUCCESS;
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    if (!c || !Buffer)
        return MSC_STATUS_INVALID_PARAMS;
    pthread_mutex_lock(&lock);
    if (!c->set_up)
        status = MSC_STATUS_NOT_CONFIGERED;
    else if (!c->answer_size)
        status = MSC_STATUS_NO_DATA_AVAILABLE;
    else {
        *DataCount = c->answer_size < BufferSize ? c->answer_size : BufferSize;
        memcpy(Buffer, c->answer, *DataCount);
    }
    pthread_mutex_unlock(&lock);
    return status;
}

/* Refreshes the channel at once, for instance after its send buffer got new outputs. */
uint32_t MSC_RefreshChannel(uint32_t Handle, uint8_t OpCode)
{
    struct static_channel *c = static_channel(OpCode);
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    if (!c)
        return MSC_STATUS_INVALID_PARAMS;
    pthread_mutex_lock(&lock);
    uint32_t status = c->set_up ? MSC_STATUS_SUCCESS : MSC_STATUS_NOT_CONFIGERED;
    if (c->set_up)
        refresh_static(c, (now_us() - start_us) / 1000);
    pthread_mutex_unlock(&lock);
    return status;
}

uint32_t MSC_SetupExtendedDynamicChannel(uint32_t Handle, uint8_t OpCode, uint8_t NumberOfSubChannels, uint32_t SndBufferSize, const uint8_t *pucSndBuffer)
{
    (void)SndBufferSize; (void)pucSndBuffer;
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    if (OpCode != opcRDM1)
        return MSC_STATUS_INVALID_CHANNEL_TYPE;
    if (NumberOfSubChannels < 1 || NumberOfSubChannels > N_CHANNELS)
        return MSC_STATUS_INVALID_PARAMS;
    pthread_mutex_lock(&lock);
    dyn.n_sub = NumberOfSubChannels;
    memset(dyn.buf, 0, sizeof dyn.buf);
    memset(dyn.buf_size, 0, sizeof dyn.buf_size);
    dyn.stored = 0;
    pthread_mutex_unlock(&lock);
    return MSC_STATUS_SUCCESS;
}

uint32_t MSC_AttachSubChannelBuffer(uint32_t Handle, uint8_t OpCode, uint8_t SubChannel, uint32_t BufferSize, uint8_t *pucBuffer)
{
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    if (OpCode != opcRDM1 || !dyn.n_sub)
        return MSC_STATUS_NOT_CONFIGERED;
    if (SubChannel >= dyn.n_sub || !pucBuffer)
        return MSC_STATUS_INVALID_PARAMS;
    pthread_mutex_lock(&lock);
    dyn.buf[SubChannel] = pucBuffer;
    dyn.buf_size[SubChannel] = BufferSize;
    pthread_mutex_unlock(&lock);
    return MSC_STATUS_SUCCESS;
}

/* The bytes written so far into each sub-channel buffer. */
uint32_t MSC_GetPosition(uint32_t Handle, uint8_t OpCode, uint32_t *Position)
{
    if (Handle != DEVICE_HANDLE || !opened)
        return MSC_STATUS_INVALID_HANDLE;
    if (OpCode != opcRDM1 || !dyn.n_sub)
        return MSC_STATUS_NOT_CONFIGERED;
    pthread_mutex_lock(&lock);
    *Position = dyn.stored * 4;
    pthread_mutex_unlock(&lock);
    return MSC_STATUS_SUCCESS;
}

/*
 * Stand-in for winmm.dll and the foot controller behind it; not the real library.
 *
 * Built to libwinmm.so beside SelreRio.exe, which Mono loads for the program's
 * Declare ... Lib "winmm.dll". It has only the calls that mdlmidi declares, with the
 * handle types mdlmidi gives them, and shows one MIDI input and one MIDI output port
 * with one device behind them. The device keeps a 512 x 128 memory image, held in the
 * file named by MIDI_STANDIN_IMAGE when that is set:
 *   - a row message received on the output port (F0 00 21 06 00 07 7F, row / 128,
 *     row % 128, 128 data bytes, F7) writes that row;
 *   - a dump request (F0 00 21 06 00 07 7F F7) makes it send its 512 row messages to
 *     the open and started input port, as winmm delivers SysEx: each message fills one
 *     buffer added with midiInAddBuffer, then MIM_LONGDATA goes to the port's callback.
 *     A device that has never held an image answers nothing.
 * Every SysEx message it receives is appended to the file named by MIDI_STANDIN_LOG.
 */
#include <pthread.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define MMSYSERR_NOERROR 0
#define MMSYSERR_BADDEVICEID 2
#define MMSYSERR_INVALHANDLE 5
#define MIDIERR_UNPREPARED 64
#define MIDIERR_STILLPLAYING 65
#define MHDR_DONE 1
#define MHDR_PREPARED 2
#define MHDR_INQUEUE 4
#define MIM_LONGDATA 0x3C4
#define IN_HANDLE 1
#define OUT_HANDLE 2
#define ROW_MESSAGE 138

typedef struct midihdr {
    unsigned char *lpData;
    uint32_t dwBufferLength;
    uint32_t dwBytesRecorded;
    uintptr_t dwUser;
    uint32_t dwFlags;
    struct midihdr *lpNext;
    uintptr_t reserved;
    uint32_t dwOffset;
    uintptr_t dwReserved[8];
} MIDIHDR;

typedef struct {
    uint16_t wMid, wPid;
    uint32_t vDriverVersion;
    char szPname[32];
    uint32_t dwSupport;
} MIDIINCAPSA;

typedef struct {
    uint16_t wMid, wPid;
    uint32_t vDriverVersion;
    char szPname[32];
    uint16_t wTechnology, wVoices, wNotes, wChannelMask;
    uint32_t dwSupport;
} MIDIOUTCAPSA;

typedef void (*MIDIINPROC)(int32_t hMidiIn, uint32_t wMsg, intptr_t dwInstance, intptr_t dwParam1, intptr_t dwParam2);

static const unsigned char header[7] = {0xF0, 0x00, 0x21, 0x06, 0x00, 0x07, 0x7F};
static const char port_name[] = "MIDI stand-in";

static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;
static pthread_cond_t changed = PTHREAD_COND_INITIALIZER;
static unsigned char image[512][128];
static int image_loaded, have_image;
static int in_open, in_started, out_open;
static MIDIINPROC in_callback;
static intptr_t in_instance;
static MIDIHDR *queue;               /* buffers added to the input port, oldest first */
static pthread_t sender;
static int sending, stop_sending;

static void load_image(void)
{
    const char *path = getenv("MIDI_STANDIN_IMAGE");
    FILE *f;
    if (image_loaded)
        return;
    image_loaded = 1;
    if (path && (f = fopen(path, "rb"))) {
        have_image = fread(image, 1, sizeof image, f) == sizeof image;
        fclose(f);
    }
}

static void save_image(void)
{
    const char *path = getenv("MIDI_STANDIN_IMAGE");
    FILE *f;
    if (path && (f = fopen(path, "wb"))) {
        fwrite(image, 1, sizeof image, f);
        fclose(f);
    }
}

static void log_message(const unsigned char *data, uint32_t length)
{
    const char *path = getenv("MIDI_STANDIN_LOG");
    FILE *f;
    if (path && (f = fopen(path, "ab"))) {
        fwrite(data, 1, length, f);
        fclose(f);
    }
}

/* Takes the oldest queued input buffer, waiting for one; NULL once told to stop. */
static MIDIHDR *next_buffer(void)
{
    MIDIHDR *hdr;
    pthread_mutex_lock(&lock);
    while (!stop_sending && !queue)
        pthread_cond_wait(&changed, &lock);
    hdr = stop_sending ? NULL : queue;
    if (hdr)
        queue = hdr->lpNext;
    pthread_mutex_unlock(&lock);
    return hdr;
}

static void *send_dump(void *unused)
{
    unsigned char message[ROW_MESSAGE];
    int row;
    (void)unused;
    for (row = 0; row < 512; row++) {
        MIDIHDR *hdr = next_buffer();
        uint32_t length = ROW_MESSAGE;
        if (!hdr)
            break;
        memcpy(message, header, 7);
        message[7] = row / 128;
        message[8] = row % 128;
        pthread_mutex_lock(&lock);
        memcpy(message + 9, image[row], 128);
        pthread_mutex_unlock(&lock);
        message[ROW_MESSAGE - 1] = 0xF7;
        if (length > hdr->dwBufferLength)
            length = hdr->dwBufferLength;
        memcpy(hdr->lpData, message, length);
        hdr->dwBytesRecorded = length;
        hdr->dwFlags = (hdr->dwFlags & ~MHDR_INQUEUE) | MHDR_DONE;
        in_callback(IN_HANDLE, MIM_LONGDATA, in_instance, (intptr_t)hdr, row);
    }
    return NULL;
}

/* Stops a running dump and hands every queued buffer back, done and empty. */
static void stop_dump(void)
{
    MIDIHDR *hdr;
    pthread_mutex_lock(&lock);
    stop_sending = 1;
    pthread_cond_broadcast(&changed);
    pthread_mutex_unlock(&lock);
    if (sending)
        pthread_join(sender, NULL);
    sending = 0;
    stop_sending = 0;
    while ((hdr = queue)) {
        queue = hdr->lpNext;
        hdr->dwBytesRecorded = 0;
        hdr->dwFlags = (hdr->dwFlags & ~MHDR_INQUEUE) | MHDR_DONE;
        if (in_callback)
            in_callback(IN_HANDLE, MIM_LONGDATA, in_instance, (intptr_t)hdr, 0);
    }
}

/* What the device does with one SysEx message from the output port. */
static void receive(const unsigned char *data, uint32_t length)
{
    log_message(data, length);
    if (length < 8 || memcmp(data, header, 7) != 0)
        return;
    pthread_mutex_lock(&lock);
    load_image();
    if (length == ROW_MESSAGE && data[ROW_MESSAGE - 1] == 0xF7 && data[7] < 4 && data[8] < 128) {
        memcpy(image[data[7] * 128 + data[8]], data + 9, 128);
        have_image = 1;
        save_image();
    }
    pthread_mutex_unlock(&lock);
    if (length == 8 && data[7] == 0xF7 && have_image && in_open && in_started && !sending) {
        sending = 1;
        pthread_create(&sender, NULL, send_dump, NULL);
    }
}

static uint32_t prepare(int open_handle, MIDIHDR *hdr)
{
    if (!open_handle)
        return MMSYSERR_INVALHANDLE;
    hdr->dwFlags = MHDR_PREPARED;
    return MMSYSERR_NOERROR;
}

static uint32_t unprepare(int handle, MIDIHDR *hdr)
{
    if (!handle)
        return MMSYSERR_INVALHANDLE;
    if (hdr->dwFlags & MHDR_INQUEUE)
        return MIDIERR_STILLPLAYING;
    hdr->dwFlags &= ~MHDR_PREPARED;
    return MMSYSERR_NOERROR;
}

uint32_t midiInPrepareHeader(int32_t h, MIDIHDR *hdr, uint32_t size) { (void)size; return prepare(h == IN_HANDLE && in_open, hdr); }
uint32_t midiInUnprepareHeader(int32_t h, MIDIHDR *hdr, uint32_t size) { (void)size; return unprepare(h == IN_HANDLE, hdr); }
uint32_t midiOutPrepareHeader(int32_t h, MIDIHDR *hdr, uint32_t size) { (void)size; return prepare(h == OUT_HANDLE && out_open, hdr); }
uint32_t midiOutUnprepareHeader(int32_t h, MIDIHDR *hdr, uint32_t size) { (void)size; return unprepare(h == OUT_HANDLE, hdr); }

uint32_t midiInGetNumDevs(void) { return 1; }
uint32_t midiOutGetNumDevs(void) { return 1; }

uint32_t midiInGetDevCapsA(uint32_t id, MIDIINCAPSA *caps, uint32_t size)
{
    MIDIINCAPSA c = {0};
    if (id != 0)
        return MMSYSERR_BADDEVICEID;
    strcpy(c.szPname, port_name);
    memcpy(caps, &c, size < sizeof c ? size : sizeof c);
    return MMSYSERR_NOERROR;
}

uint32_t midiOutGetDevCapsA(uint32_t id, MIDIOUTCAPSA *caps, uint32_t size)
{
    MIDIOUTCAPSA c = {0};
    if (id != 0)
        return MMSYSERR_BADDEVICEID;
    strcpy(c.szPname, port_name);
    c.wTechnology = 1;
    c.wChannelMask = 0xFFFF;
    memcpy(caps, &c, size < sizeof c ? size : sizeof c);
    return MMSYSERR_NOERROR;
}

uint32_t midiInOpen(int32_t *handle, uint32_t id, MIDIINPROC callback, intptr_t instance, uint32_t flags)
{
    (void)flags;
    if (id != 0)
        return MMSYSERR_BADDEVICEID;
    in_open = 1;
    in_started = 0;
    in_callback = callback;
    in_instance = instance;
    *handle = IN_HANDLE;
    return MMSYSERR_NOERROR;
}

uint32_t midiInAddBuffer(int32_t h, MIDIHDR *hdr, uint32_t size)
{
    MIDIHDR **tail;
    (void)size;
    if (h != IN_HANDLE || !in_open)
        return MMSYSERR_INVALHANDLE;
    if (!(hdr->dwFlags & MHDR_PREPARED))
        return MIDIERR_UNPREPARED;
    pthread_mutex_lock(&lock);
    hdr->dwFlags = (hdr->dwFlags & ~MHDR_DONE) | MHDR_INQUEUE;
    hdr->dwBytesRecorded = 0;
    hdr->lpNext = NULL;
    for (tail = &queue; *tail; tail = &(*tail)->lpNext)
        ;
    *tail = hdr;
    pthread_cond_broadcast(&changed);
    pthread_mutex_unlock(&lock);
    return MMSYSERR_NOERROR;
}

uint32_t midiInStart(int32_t h)
{
    if (h != IN_HANDLE || !in_open)
        return MMSYSERR_INVALHANDLE;
    in_started = 1;
    return MMSYSERR_NOERROR;
}

uint32_t midiInReset(int32_t h)
{
    if (h != IN_HANDLE || !in_open)
        return MMSYSERR_INVALHANDLE;
    in_started = 0;
    stop_dump();
    return MMSYSERR_NOERROR;
}

uint32_t midiInClose(int32_t h)
{
    if (h != IN_HANDLE || !in_open)
        return MMSYSERR_INVALHANDLE;
    if (queue)
        return MIDIERR_STILLPLAYING;
    stop_dump();
    in_open = 0;
    in_callback = NULL;
    return MMSYSERR_NOERROR;
}

uint32_t midiOutOpen(int32_t *handle, uint32_t id, intptr_t callback, intptr_t instance, uint32_t flags)
{
    (void)callback; (void)instance; (void)flags;
    if (id != 0)
        return MMSYSERR_BADDEVICEID;
    out_open = 1;
    *handle = OUT_HANDLE;
    return MMSYSERR_NOERROR;
}

/* The device takes the message at once, so the buffer is done on return. */
uint32_t midiOutLongMsg(int32_t h, MIDIHDR *hdr, uint32_t size)
{
    (void)size;
    if (h != OUT_HANDLE || !out_open)
        return MMSYSERR_INVALHANDLE;
    if (!(hdr->dwFlags & MHDR_PREPARED))
        return MIDIERR_UNPREPARED;
    receive(hdr->lpData, hdr->dwBufferLength);
    hdr->dwFlags |= MHDR_DONE;
    return MMSYSERR_NOERROR;
}

uint32_t midiOutClose(int32_t h)
{
    if (h != OUT_HANDLE || !out_open)
        return MMSYSERR_INVALHANDLE;
    out_open = 0;
    return MMSYSERR_NOERROR;
}

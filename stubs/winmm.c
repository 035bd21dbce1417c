/*
 * Stand-in for the sound device behind NAudio's WaveOutEvent (winmm.dll), which this machine
 * lacks. It has the waveOut calls that WaveOutEvent 2.2.1 makes: each buffer written is taken as
 * played at once (marked done, its bytes added to the position). WaveOutEvent refills on its
 * DesiredLatency timeout, so playback runs at about real time. Pause holds the position.
 * Build: gcc -shared -fPIC -o libwinmm.so winmm.c
 */
#include <stdint.h>
#include <stdlib.h>

typedef struct {
    char *lpData;
    uint32_t dwBufferLength, dwBytesRecorded;
    uintptr_t dwUser;
    uint32_t dwFlags, dwLoops;
    void *lpNext;
    uintptr_t reserved;
} WAVEHDR;

typedef struct { uint32_t wType, value, pad; } MMTIME;

typedef struct { uint32_t played, volume, paused; } device;

#define WHDR_DONE 0x01
#define WHDR_PREPARED 0x02
#define WHDR_INQUEUE 0x10
#define TIME_BYTES 4

int waveOutOpen(device **out, uintptr_t id, void *format, uintptr_t callback, uintptr_t instance, uint32_t flags) {
    *out = calloc(1, sizeof(device));
    (*out)->volume = 0xFFFFFFFF;
    return 0;
}

int waveOutPrepareHeader(device *d, WAVEHDR *h, uint32_t size) {
    h->dwFlags = (h->dwFlags | WHDR_PREPARED) & ~WHDR_DONE;
    return 0;
}

int waveOutUnprepareHeader(device *d, WAVEHDR *h, uint32_t size) {
    h->dwFlags &= ~WHDR_PREPARED;
    return 0;
}

int waveOutWrite(device *d, WAVEHDR *h, uint32_t size) {
    h->dwFlags = (h->dwFlags | WHDR_DONE) & ~WHDR_INQUEUE;
    d->played += h->dwBufferLength;
    return 0;
}

int waveOutReset(device *d) { d->played = 0; d->paused = 0; return 0; }
int waveOutPause(device *d) { d->paused = 1; return 0; }
int waveOutRestart(device *d) { d->paused = 0; return 0; }

int waveOutGetPosition(device *d, MMTIME *t, uint32_t size) {
    t->wType = TIME_BYTES;
    t->value = d->played;
    return 0;
}

int waveOutSetVolume(device *d, uint32_t volume) { d->volume = volume; return 0; }
int waveOutGetVolume(device *d, uint32_t *volume) { *volume = d->volume; return 0; }
int waveOutClose(device *d) { free(d); return 0; }

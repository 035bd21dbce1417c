/*
 * Stand-in for the AMBE decoder library mbeDecodeLib.dll that src/MBELIBWrapper.vb calls.
 * No registry serves an AMBE vocoder, so this plain stand-in exports the same entry points and
 * turns each 7-byte frame into 160 samples of 8000 Hz PCM computed from that frame's bytes: a
 * tone whose pitch and loudness come from the frame, so different recordings decode differently.
 * Build: gcc -shared -fPIC -o libmbeDecodeLib.so mbeDecodeLib.c -lm
 */
#include <math.h>
#include <stdlib.h>
#include <string.h>

typedef struct {
    double phase;
    int errors;
    char error[128];
} decoder;

void *mbelib_create_decoder(void) { return calloc(1, sizeof(decoder)); }

void mbelib_destroy_decoder(void *d) { free(d); }

void mbelib_reset_decoder(void *d) {
    if (d) memset(d, 0, sizeof(decoder));
}

static int decode(decoder *d, const unsigned char *frame, double *out) {
    if (!d) return -1;
    if (!frame || !out) {
        d->errors++;
        strcpy(d->error, "no frame");
        return -1;
    }
    double freq = 200.0 + 12.0 * (frame[0] ^ frame[3]);
    double amp = (1 + (frame[1] ^ frame[5]) % 64) / 64.0;
    for (int i = 0; i < 160; i++) {
        d->phase += 2 * M_PI * freq / 8000.0;
        out[i] = amp * 0.5 * sin(d->phase) + ((frame[(i + 2) % 7] + frame[6]) % 16 - 8) / 512.0;
    }
    return 160;
}

int mbelib_decode_frame(void *d, const unsigned char *frame, short *pcm) {
    double s[160];
    int n = decode(d, frame, s);
    for (int i = 0; i < n; i++) pcm[i] = (short)(s[i] * 32767);
    return n;
}

int mbelib_decode_frame_float(void *d, const unsigned char *frame, float *pcm) {
    double s[160];
    int n = decode(d, frame, s);
    for (int i = 0; i < n; i++) pcm[i] = (float)s[i];
    return n;
}

int mbelib_get_last_error(void *d, char *text, int *count) {
    decoder *m = d;
    if (!m) return -1;
    if (text) strcpy(text, m->error);
    if (count) *count = m->errors;
    return 0;
}

const char *mbelib_get_version(void) { return "mbeDecodeLib stand-in 1.0"; }

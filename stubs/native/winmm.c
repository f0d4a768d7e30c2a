/* Stand-in for winmm.dll's mciSendString, for the recorder commands that Form1 sends
   (open new Type waveaudio Alias ..., record, pause, save "PATH", close): there is no
   microphone, so save writes a WAV file of silence as long as the recording ran. As in MCI,
   open refuses an alias that is already open until it is closed. */
#include <stdio.h>
#include <stdint.h>
#include <string.h>
#include <strings.h>
#include <time.h>

#define ORNEK_HIZI 8000

static double baslangic = -1, sure = 0;
static int acik = 0;

static double simdi(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return t.tv_sec + t.tv_nsec / 1e9;
}

static void yaz32(FILE *f, uint32_t v) { fwrite(&v, 4, 1, f); }
static void yaz16(FILE *f, uint16_t v) { fwrite(&v, 2, 1, f); }

static int kaydet(const char *yol)
{
    uint32_t veri = (uint32_t)(sure * ORNEK_HIZI);
    FILE *f = fopen(yol, "wb");
    if (!f) return 1;
    fwrite("RIFF", 1, 4, f); yaz32(f, 36 + veri); fwrite("WAVEfmt ", 1, 8, f);
    yaz32(f, 16); yaz16(f, 1); yaz16(f, 1); yaz32(f, ORNEK_HIZI); yaz32(f, ORNEK_HIZI);
    yaz16(f, 1); yaz16(f, 8);
    fwrite("data", 1, 4, f); yaz32(f, veri);
    for (uint32_t i = 0; i < veri; i++) fputc(128, f);
    fclose(f);
    return 0;
}

int mciSendString(const char *komut, char *tampon, int boyut, void *pencere)
{
    char yol[4096];
    fprintf(stderr, "winmm: %s\n", komut);
    if (strncasecmp(komut, "open ", 5) == 0) {
        if (acik) return 289; /* MCIERR_DUPLICATE_ALIAS */
        acik = 1; baslangic = -1; sure = 0;
    } else if (strncasecmp(komut, "close ", 6) == 0) {
        acik = 0;
    } else if (strncasecmp(komut, "record ", 7) == 0) {
        baslangic = simdi();
    } else if (strncasecmp(komut, "pause ", 6) == 0 || strncasecmp(komut, "stop ", 5) == 0) {
        if (baslangic >= 0) sure += simdi() - baslangic;
        baslangic = -1;
    } else if (strncasecmp(komut, "save ", 5) == 0) {
        const char *a = strchr(komut, '"'), *b = a ? strchr(a + 1, '"') : NULL;
        if (!b || b - a - 1 >= (long)sizeof yol) return 1;
        memcpy(yol, a + 1, b - a - 1);
        yol[b - a - 1] = 0;
        return kaydet(yol);
    }
    return 0;
}

/*
 * Stand-in for the Windows sound call PlaySound of winmm.dll, for machines without it. It plays
 * nothing: it checks that the sound is a RIFF ... WAVE image, writes one line on standard error
 * naming what it would play and the flags, and answers as PlaySound does (a Win32 BOOL).
 * Built into libwinmm.so, which Mono loads for "winmm.dll" from LD_LIBRARY_PATH.
 */
#include <stdio.h>
#include <string.h>

#define SND_MEMORY 0x4
#define SND_FILENAME 0x20000

static int is_wave(const unsigned char *data)
{
    return memcmp(data, "RIFF", 4) == 0 && memcmp(data + 8, "WAVE", 4) == 0;
}

int PlaySound(const char *sound, int module, int flags)
{
    unsigned char header[12];
    int wave = 0;
    (void)module;
    if (flags & SND_FILENAME) {
        FILE *file = fopen(sound, "rb");
        if (file != NULL) {
            wave = fread(header, 1, sizeof header, file) == sizeof header && is_wave(header);
            fclose(file);
        }
        fprintf(stderr, "winmm stand-in: file %s, flags 0x%x: %s\n", sound, flags, wave ? "would play" : "no wave, not played");
    } else if (flags & SND_MEMORY) {
        const unsigned char *data = (const unsigned char *)sound;
        wave = is_wave(data);
        if (wave)
            fprintf(stderr, "winmm stand-in: %lu-byte wave image in memory, flags 0x%x: would play\n",
                    8 + (data[4] | data[5] << 8 | data[6] << 16 | (unsigned long)data[7] << 24), flags);
        else
            fprintf(stderr, "winmm stand-in: memory, flags 0x%x: no wave, not played\n", flags);
    } else {
        fprintf(stderr, "winmm stand-in: flags 0x%x name no file or memory, not played\n", flags);
    }
    return wave;
}

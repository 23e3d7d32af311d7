/* Stands in for winmm.dll's mciSendString, the MCI command call that VoiceRecorder declares
 * (DllImport "winmm.dll", no CharSet: the strings come as char*, which Mono passes as UTF-8).
 * A device stand-in with no microphone, not a rebuild of MCI. FENRENIA.exe.config maps winmm.dll
 * to this libwinmm.so with a <dllmap>. It understands the commands the recorder sends:
 *   open new type waveaudio alias <name>   a new recording device
 *   record <name>                          starts the recording clock
 *   save <name> "<file>" (or <file>)       writes a PCM WAV file (11025 Hz, 8-bit, mono, the
 *                                          format of a new waveaudio device) of silence as long as
 *                                          the time since record; backslashes in the path become
 *                                          slashes, as MONO_IOMAP does for the program's own files
 *   close <name>                           ends the device
 * Each returns 0; a save that cannot write returns MCIERR_FILE_NOT_SAVED (286), any other command
 * MCIERR_UNRECOGNIZED_COMMAND (261). The return buffer and the callback window are not used.
 */
#include <stdio.h>
#include <string.h>
#include <strings.h>
#include <time.h>

#define RATE 11025
#define MCIERR_UNRECOGNIZED_COMMAND 261
#define MCIERR_FILE_NOT_SAVED 286

static struct timespec started;
static int recording;

static double seconds_recorded(void)
{
    struct timespec now;
    if (!recording) return 0;
    clock_gettime(CLOCK_MONOTONIC, &now);
    return (now.tv_sec - started.tv_sec) + (now.tv_nsec - started.tv_nsec) / 1e9;
}

static void put32(unsigned char *p, unsigned int v)
{
    p[0] = v; p[1] = v >> 8; p[2] = v >> 16; p[3] = v >> 24;
}

static int save_wav(const char *file)
{
    unsigned int samples = (unsigned int)(seconds_recorded() * RATE) & ~1u, i; /* even: no pad */
    unsigned char h[44] = "RIFF....WAVEfmt ....\1\0\1\0........\1\0\10\0data....";
    FILE *f = fopen(file, "wb");
    if (!f) return MCIERR_FILE_NOT_SAVED;
    put32(h + 4, 36 + samples);
    put32(h + 16, 16);
    put32(h + 24, RATE);
    put32(h + 28, RATE);
    put32(h + 40, samples);
    fwrite(h, 1, sizeof h, f);
    for (i = 0; i < samples; i++) fputc(0x80, f);
    return fclose(f) == 0 ? 0 : MCIERR_FILE_NOT_SAVED;
}

int mciSendString(const char *command, char *buffer, unsigned int bufferSize, void *hwndCallback)
{
    char verb[16] = "", file[4096] = "", *p;
    const char *rest;
    int n = 0;
    (void)buffer; (void)bufferSize; (void)hwndCallback;
    if (!command || sscanf(command, " %15s %*s %n", verb, &n) < 1) return MCIERR_UNRECOGNIZED_COMMAND;
    if (strcasecmp(verb, "open") == 0 || strcasecmp(verb, "close") == 0) {
        recording = 0;
        return 0;
    }
    if (strcasecmp(verb, "record") == 0) {
        clock_gettime(CLOCK_MONOTONIC, &started);
        recording = 1;
        return 0;
    }
    if (strcasecmp(verb, "save") == 0 && n > 0) {
        rest = command + n;
        if (*rest == '"') sscanf(rest + 1, "%4095[^\"]", file);
        else sscanf(rest, "%4095s", file);
        for (p = file; *p; p++) if (*p == '\\') *p = '/';
        return save_wav(file);
    }
    return MCIERR_UNRECOGNIZED_COMMAND;
}

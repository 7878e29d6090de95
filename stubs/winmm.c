/*
 * Stand-in for winmm.dll, the Windows multimedia library, which Linux does not have.
 * It plays no sound: every command is written as one line to standard error, so a run
 * shows what would be heard. mciSendString keeps each alias that "open" names with its
 * mode and position, so that "status <alias> mode" and "status <alias> position" answer
 * in the reply buffer. The reply arrives as char ** (the Declare marshals it ByRef LPStr).
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>

#define MCIERR_INVALID_DEVICE_NAME 263
#define MAX_ALIASES 256

struct alias { char name[128]; char mode[16]; long position; long started; };

static struct alias aliases[MAX_ALIASES];
static int alias_count;
static int wave_volume = -1;

static long now_ms(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return t.tv_sec * 1000L + t.tv_nsec / 1000000L;
}

static struct alias *find(const char *name)
{
    for (int i = 0; i < alias_count; i++)
        if (strcmp(aliases[i].name, name) == 0) return &aliases[i];
    return NULL;
}

static long position(const struct alias *a)
{
    return strcmp(a->mode, "playing") == 0 ? a->position + now_ms() - a->started : a->position;
}

static void set_mode(struct alias *a, const char *mode)
{
    a->position = position(a);
    a->started = now_ms();
    snprintf(a->mode, sizeof a->mode, "%s", mode);
}

int mciSendStringA(const char *command, char **reply, unsigned length, int callback)
{
    char copy[1024], *words[16], *save = NULL, answer[64] = "";
    int n = 0;
    struct alias *a;

    (void)callback;
    fprintf(stderr, "winmm: %s\n", command ? command : "");
    if (!command) return MCIERR_INVALID_DEVICE_NAME;
    snprintf(copy, sizeof copy, "%s", command);
    for (char *w = strtok_r(copy, " ", &save); w && n < 16; w = strtok_r(NULL, " ", &save))
        words[n++] = w;
    if (n < 2) return MCIERR_INVALID_DEVICE_NAME;

    if (strcmp(words[0], "open") == 0) {
        const char *name = words[1];
        for (int i = 2; i + 1 < n; i++)
            if (strcmp(words[i], "alias") == 0) name = words[i + 1];
        a = find(name);
        if (!a) {
            if (alias_count == MAX_ALIASES) return MCIERR_INVALID_DEVICE_NAME;
            a = &aliases[alias_count++];
        }
        memset(a, 0, sizeof *a);
        snprintf(a->name, sizeof a->name, "%s", name);
        snprintf(a->mode, sizeof a->mode, "stopped");
        return 0;
    }
    if (strcmp(words[0], "close") == 0 && strcmp(words[1], "all") == 0) {
        alias_count = 0;
        return 0;
    }
    a = find(words[1]);
    if (!a) return MCIERR_INVALID_DEVICE_NAME;

    if (strcmp(words[0], "close") == 0) {
        *a = aliases[--alias_count];
    } else if (strcmp(words[0], "play") == 0) {
        set_mode(a, "playing");
        for (int i = 2; i + 1 < n; i++)
            if (strcmp(words[i], "from") == 0) a->position = atol(words[i + 1]);
    } else if (strcmp(words[0], "stop") == 0) {
        set_mode(a, "stopped");
    } else if (strcmp(words[0], "pause") == 0) {
        set_mode(a, "paused");
    } else if (strcmp(words[0], "resume") == 0 && strcmp(a->mode, "paused") == 0) {
        set_mode(a, "playing");
    } else if (strcmp(words[0], "status") == 0 && n > 2) {
        if (strcmp(words[2], "mode") == 0) snprintf(answer, sizeof answer, "%s", a->mode);
        else if (strcmp(words[2], "position") == 0) snprintf(answer, sizeof answer, "%ld", position(a));
        if (reply && *reply && length > 0) snprintf(*reply, length, "%s", answer);
    }
    return 0;
}

int PlaySoundA(const char *name, int module, int flags)
{
    fprintf(stderr, "winmm: PlaySound %s %d\n", name ? name : "", flags);
    (void)module;
    return 1;
}

int midiOutGetNumDevs(void)
{
    return 0;
}

int midiOutSetVolume(int device, int volume)
{
    fprintf(stderr, "winmm: midiOutSetVolume %d left %d right %d\n", device, volume & 0xFFFF, (volume >> 16) & 0xFFFF);
    return 0;
}

short waveOutSetVolume(short device, int volume)
{
    fprintf(stderr, "winmm: waveOutSetVolume %d left %d right %d\n", device, volume & 0xFFFF, (volume >> 16) & 0xFFFF);
    wave_volume = volume;
    return 0;
}

short waveOutGetVolume(short device, int *volume)
{
    (void)device;
    if (volume) *volume = wave_volume;
    return 0;
}

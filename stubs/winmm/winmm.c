/* Stand-in for winmm.dll, which can't be had here: mciSendStringA, the one function that
 * MainWindow calls, for a single open sound under the alias it gives. It plays no sound; it keeps
 * the state the commands set and times the playing on the clock, so that a WAVE file stops at the
 * length read from its header unless it repeats, and writes each command and its result on
 * stderr. Built as libwinmm.so, which Mono finds for "winmm.dll". */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>

#define ERR_UNRECOGNIZED_COMMAND 261
#define ERR_INVALID_DEVICE_NAME 263
#define ERR_CANNOT_DETERMINE_LENGTH 266
#define ERR_FILE_NOT_FOUND 275
#define ERR_DUPLICATE_ALIAS 289

static char open_alias[256];
static int length_known; /* whether length_ms was read from the open file's WAVE header */
static enum { STOPPED, PAUSED, PLAYING } mode;
static const char *mode_names[] = { "stopped", "paused", "playing" };
static int repeat;
static uint64_t length_ms, played_ms, started_ms; /* position at the last play or resume, and its time */

static uint64_t now_ms(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return (uint64_t)t.tv_sec * 1000 + (uint64_t)t.tv_nsec / 1000000;
}

/* Reads the data size and the bytes per second of an open RIFF WAVE file; returns 0 on success. */
static int wave_length_ms(FILE *f, uint64_t *ms)
{
    unsigned char head[12], chunk[8], fmt[16];
    uint32_t size, byte_rate = 0;
    if (fread(head, 1, 12, f) != 12 || memcmp(head, "RIFF", 4) || memcmp(head + 8, "WAVE", 4))
        return -1;
    while (fread(chunk, 1, 8, f) == 8) {
        size = chunk[4] | chunk[5] << 8 | chunk[6] << 16 | (uint32_t)chunk[7] << 24;
        if (!memcmp(chunk, "fmt ", 4) && size >= 16 && fread(fmt, 1, 16, f) == 16) {
            byte_rate = fmt[8] | fmt[9] << 8 | fmt[10] << 16 | (uint32_t)fmt[11] << 24;
            fseek(f, size - 16 + (size & 1), SEEK_CUR);
        } else if (!memcmp(chunk, "data", 4) && byte_rate) {
            *ms = (uint64_t)size * 1000 / byte_rate;
            return 0;
        } else {
            fseek(f, size + (size & 1), SEEK_CUR);
        }
    }
    return -1;
}

/* Brings the position up to now; a sound that is not repeated stops at its end. */
static void update(void)
{
    uint64_t now;
    if (mode != PLAYING)
        return;
    now = now_ms();
    played_ms += now - started_ms;
    started_ms = now;
    if (!repeat && length_known && played_ms >= length_ms) {
        played_ms = length_ms;
        mode = STOPPED;
    }
}

/* Takes a word, or a quoted string, from *s into out and moves *s past it. */
static void next_word(const char **s, char *out, size_t len)
{
    const char *p = *s, *end;
    size_t n;
    while (*p == ' ')
        p++;
    if (*p == '"') {
        end = strchr(++p, '"');
        if (!end)
            end = p + strlen(p);
    } else {
        end = p + strcspn(p, " ");
    }
    n = (size_t)(end - p) < len - 1 ? (size_t)(end - p) : len - 1;
    memcpy(out, p, n);
    out[n] = 0;
    *s = *end == '"' ? end + 1 : end;
}

static int command(const char *cmd, char *ret, uint32_t ret_len)
{
    char verb[32], name[4096], word[256], alias[256];
    FILE *f;
    next_word(&cmd, verb, sizeof verb);
    next_word(&cmd, name, sizeof name);
    if (!strcmp(verb, "open")) {
        next_word(&cmd, word, sizeof word);
        next_word(&cmd, alias, sizeof alias);
        if (strcmp(word, "alias") || !alias[0])
            return ERR_UNRECOGNIZED_COMMAND;
        if (open_alias[0])
            return ERR_DUPLICATE_ALIAS;
        if (!(f = fopen(name, "rb")))
            return ERR_FILE_NOT_FOUND;
        length_known = !wave_length_ms(f, &length_ms);
        fclose(f);
        snprintf(open_alias, sizeof open_alias, "%s", alias);
        mode = STOPPED;
        played_ms = 0;
        return 0;
    }
    if (!strcmp(verb, "close") && !strcmp(name, "all")) {
        open_alias[0] = 0;
        return 0;
    }
    if (strcmp(verb, "play") && strcmp(verb, "pause") && strcmp(verb, "resume") &&
        strcmp(verb, "stop") && strcmp(verb, "status"))
        return ERR_UNRECOGNIZED_COMMAND;
    if (!open_alias[0] || strcmp(name, open_alias))
        return ERR_INVALID_DEVICE_NAME;
    update();
    if (!strcmp(verb, "status")) {
        next_word(&cmd, word, sizeof word);
        if (!strcmp(word, "mode")) {
            if (ret && ret_len > 0)
                snprintf(ret, ret_len, "%s", mode_names[mode]);
            return 0;
        }
        if (strcmp(word, "length"))
            return ERR_UNRECOGNIZED_COMMAND;
        if (!length_known)
            return ERR_CANNOT_DETERMINE_LENGTH;
        if (ret && ret_len > 0)
            snprintf(ret, ret_len, "%llu", (unsigned long long)length_ms);
    } else if (!strcmp(verb, "play")) {
        repeat = 0;
        for (next_word(&cmd, word, sizeof word); word[0]; next_word(&cmd, word, sizeof word)) {
            if (!strcmp(word, "from")) {
                next_word(&cmd, word, sizeof word);
                played_ms = strtoull(word, NULL, 10);
            } else if (!strcmp(word, "repeat")) {
                repeat = 1;
            } else {
                return ERR_UNRECOGNIZED_COMMAND;
            }
        }
        mode = PLAYING;
        started_ms = now_ms();
    } else if (!strcmp(verb, "resume") && mode == PAUSED) {
        mode = PLAYING;
        started_ms = now_ms();
    } else if (!strcmp(verb, "pause") && mode == PLAYING) {
        mode = PAUSED;
    } else if (!strcmp(verb, "stop")) {
        mode = STOPPED;
    }
    return 0;
}

int32_t mciSendStringA(const char *cmd, char *ret, uint32_t ret_len, intptr_t callback)
{
    int result = command(cmd ? cmd : "", ret, ret_len);
    (void)callback;
    fprintf(stderr, "winmm: %s -> %d\n", cmd ? cmd : "", result);
    return result;
}

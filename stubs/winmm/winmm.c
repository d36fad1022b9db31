/* Stand-in for winmm.dll, which can't be had here: mciSendStringA, the one function that
 * MainWindow calls, for a single open sound under the alias it gives. It plays no sound; it keeps
 * the state the commands set, reads a WAVE file's length from its header, and writes each command
 * and its result on stderr. Built as libwinmm.so, which Mono finds for "winmm.dll". */
#include <stdint.h>
#include <stdio.h>
#include <string.h>

#define ERR_UNRECOGNIZED_COMMAND 261
#define ERR_INVALID_DEVICE_NAME 263
#define ERR_CANNOT_DETERMINE_LENGTH 266
#define ERR_FILE_NOT_FOUND 275
#define ERR_DUPLICATE_ALIAS 289

static char open_path[4096];
static char open_alias[256];

/* Reads the data size and the bytes per second of a RIFF WAVE file; returns 0 on success. */
static int wave_length_ms(const char *path, uint64_t *ms)
{
    unsigned char head[12], chunk[8], fmt[16];
    uint32_t size, byte_rate = 0;
    FILE *f = fopen(path, "rb");
    if (!f)
        return -1;
    if (fread(head, 1, 12, f) != 12 || memcmp(head, "RIFF", 4) || memcmp(head + 8, "WAVE", 4)) {
        fclose(f);
        return -1;
    }
    while (fread(chunk, 1, 8, f) == 8) {
        size = chunk[4] | chunk[5] << 8 | chunk[6] << 16 | (uint32_t)chunk[7] << 24;
        if (!memcmp(chunk, "fmt ", 4) && size >= 16 && fread(fmt, 1, 16, f) == 16) {
            byte_rate = fmt[8] | fmt[9] << 8 | fmt[10] << 16 | (uint32_t)fmt[11] << 24;
            fseek(f, size - 16 + (size & 1), SEEK_CUR);
        } else if (!memcmp(chunk, "data", 4) && byte_rate) {
            *ms = (uint64_t)size * 1000 / byte_rate;
            fclose(f);
            return 0;
        } else {
            fseek(f, size + (size & 1), SEEK_CUR);
        }
    }
    fclose(f);
    return -1;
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
    uint64_t ms;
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
        fclose(f);
        snprintf(open_path, sizeof open_path, "%s", name);
        snprintf(open_alias, sizeof open_alias, "%s", alias);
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
    if (!strcmp(verb, "status")) {
        next_word(&cmd, word, sizeof word);
        if (strcmp(word, "length"))
            return ERR_UNRECOGNIZED_COMMAND;
        if (wave_length_ms(open_path, &ms))
            return ERR_CANNOT_DETERMINE_LENGTH;
        if (ret && ret_len > 0)
            snprintf(ret, ret_len, "%llu", (unsigned long long)ms);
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

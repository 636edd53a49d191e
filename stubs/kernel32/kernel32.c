/*
 * Stand-in for the two INI functions of Windows' kernel32 that the programs declare
 * (GetPrivateProfileStringW, WritePrivateProfileStringW), built as libkernel32.so for Mono.
 * Mono hands every ByVal String of a VB Declare over as UTF-8 and copies the buffer back,
 * so this works on UTF-8 and returns counts of characters, not bytes.
 * Sections and keys match without regard to ASCII case; values come back trimmed;
 * a backslash in a path is taken as a slash.
 * Mono copies each string buffer back reading as many bytes as the string had characters, so
 * before returning, a character cut by that length is replaced by '?' in the caller's copy of the
 * argument (a ByVal parameter of ReadIni/writeIni, dropped right after the call).
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

typedef struct { char **items; size_t count; } lines_t;

static char *fix_path(const char *path)
{
    char *p = strdup(path), *c;
    for (c = p; *c; c++)
        if (*c == '\\') *c = '/';
    return p;
}

static char *trim(char *s)
{
    char *end;
    while (*s == ' ' || *s == '\t') s++;
    end = s + strlen(s);
    while (end > s && (end[-1] == ' ' || end[-1] == '\t' || end[-1] == '\r' || end[-1] == '\n')) end--;
    *end = 0;
    return s;
}

static void read_lines(const char *path, lines_t *l)
{
    FILE *f = fopen(path, "rb");
    char *buf = NULL;
    size_t cap = 0;
    ssize_t n;
    l->items = NULL;
    l->count = 0;
    if (!f) return;
    while ((n = getline(&buf, &cap, f)) >= 0) {
        while (n > 0 && (buf[n - 1] == '\n' || buf[n - 1] == '\r')) buf[--n] = 0;
        l->items = realloc(l->items, (l->count + 1) * sizeof(char *));
        l->items[l->count++] = strdup(buf);
    }
    free(buf);
    fclose(f);
}

static void free_lines(lines_t *l)
{
    size_t i;
    for (i = 0; i < l->count; i++) free(l->items[i]);
    free(l->items);
}

/* Whether a line is a "[section]" header; given a name, whether it is that section. */
static int is_section(const char *line, const char *name)
{
    char *copy = strdup(line), *t = trim(copy), *end;
    int hit = 0;
    if (*t == '[' && (end = strrchr(t, ']')) != NULL) {
        *end = 0;
        hit = name == NULL || strcasecmp(trim(t + 1), name) == 0;
    }
    free(copy);
    return hit;
}

/* Value of a "key=value" line when its key is the one asked for, else NULL. */
static char *key_value(const char *line, const char *key)
{
    const char *eq = strchr(line, '=');
    char *k;
    int hit;
    if (!eq || line[0] == ';') return NULL;
    k = strndup(line, eq - line);
    hit = strcasecmp(trim(k), key) == 0;
    free(k);
    return hit ? (char *)eq + 1 : NULL;
}

/* Finds the line of a key in a section; *section_line gets the header's index (or -1). */
static long find_key(lines_t *l, const char *section, const char *key, long *section_line)
{
    size_t i;
    int inside = 0;
    *section_line = -1;
    for (i = 0; i < l->count; i++) {
        if (is_section(l->items[i], NULL)) {
            inside = is_section(l->items[i], section);
            if (inside && *section_line < 0) *section_line = (long)i;
            continue;
        }
        if (inside && key_value(l->items[i], key)) return (long)i;
    }
    return -1;
}

static size_t utf8_chars(const char *s, size_t bytes)
{
    size_t i, n = 0;
    for (i = 0; i < bytes; i++)
        if (((unsigned char)s[i] & 0xC0) != 0x80) n++;
    return n;
}

static void copy_back_safe(char *s)
{
    size_t bytes, n, i, len;
    if (!s) return;
    bytes = strlen(s);
    n = utf8_chars(s, bytes);
    for (i = 0; i < n; i += len) {
        len = 1;
        while (i + len < bytes && (((unsigned char)s[i + len]) & 0xC0) == 0x80) len++;
        if (i + len > n) {
            memset(s + i, '?', n - i);
            break;
        }
    }
}

int GetPrivateProfileStringW(const char *section, const char *key, const char *def,
                             char *out, int size, const char *file)
{
    lines_t l;
    long line, section_line;
    char *path, *value = NULL;
    const char *src;
    size_t room, i, chars = 0;

    if (!out || size <= 0) return 0;
    /* The caller's buffer was handed over as UTF-8 of its padding: that is the room we have. */
    room = strlen(out);
    path = fix_path(file ? file : "");
    read_lines(path, &l);
    if (section && key && (line = find_key(&l, section, key, &section_line)) >= 0)
        value = strdup(trim(key_value(l.items[line], key)));
    free_lines(&l);
    free(path);
    if (!value) {
        char *d = strdup(def ? def : "");
        value = strdup(trim(d));
        free(d);
    }
    src = value;
    /* Copy whole UTF-8 characters while both the character count and the bytes fit. */
    i = 0;
    while (src[i] && chars < (size_t)size - 1) {
        size_t len = 1;
        while ((((unsigned char)src[i + len]) & 0xC0) == 0x80) len++;
        if (i + len > room) break;
        i += len;
        chars++;
    }
    memcpy(out, src, i);
    out[i] = 0;
    free(value);
    copy_back_safe((char *)section);
    copy_back_safe((char *)key);
    copy_back_safe((char *)def);
    copy_back_safe((char *)file);
    return (int)utf8_chars(out, i);
}

int WritePrivateProfileStringW(const char *section, const char *key, const char *value,
                               const char *file)
{
    lines_t l;
    long line, section_line;
    char *path, *entry;
    FILE *f;
    size_t i;

    if (!section || !file) return 0;
    path = fix_path(file);
    read_lines(path, &l);
    line = key ? find_key(&l, section, key, &section_line) : -1;
    if (key && value) {
        entry = malloc(strlen(key) + strlen(value) + 2);
        sprintf(entry, "%s=%s", key, value);
        if (line >= 0) {
            free(l.items[line]);
            l.items[line] = entry;
        } else {
            size_t at;
            l.items = realloc(l.items, (l.count + 2) * sizeof(char *));
            if (section_line < 0) {
                l.items[l.count] = malloc(strlen(section) + 3);
                sprintf(l.items[l.count++], "[%s]", section);
                at = l.count;
            } else {
                /* After the last key of the section. */
                at = (size_t)section_line + 1;
                for (i = at; i < l.count && !is_section(l.items[i], NULL); i++)
                    if (*trim(l.items[i])) at = i + 1;
            }
            memmove(l.items + at + 1, l.items + at, (l.count - at) * sizeof(char *));
            l.items[at] = entry;
            l.count++;
        }
    } else if (key && line >= 0) {
        /* No value: Windows removes the key. */
        free(l.items[line]);
        memmove(l.items + line, l.items + line + 1, (l.count - line - 1) * sizeof(char *));
        l.count--;
    }
    f = fopen(path, "wb");
    free(path);
    if (f) {
        for (i = 0; i < l.count; i++)
            fprintf(f, "%s\r\n", l.items[i]);
        fclose(f);
    }
    free_lines(&l);
    copy_back_safe((char *)section);
    copy_back_safe((char *)key);
    copy_back_safe((char *)value);
    copy_back_safe((char *)file);
    return f != NULL;
}

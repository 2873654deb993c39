/* Stand-in for the Windows DLL KERNEL32.DLL, which is not to be had under Mono on Linux.
 * It exports only the two profile functions that Form1 declares, with the ANSI signatures
 * it uses, and does their work on a real ini file. Mono maps kernel32.dll to the symbols
 * already in the process, so this library is loaded with LD_PRELOAD (see README.md).
 * Section and key names match ignoring case; backslashes in the file name separate
 * folders, as on Windows. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

/* The file name with backslashes turned into slashes; the caller frees it. */
static char *unix_path(const char *file) {
    char *path = strdup(file);
    for (char *p = path; *p; p++)
        if (*p == '\\') *p = '/';
    return path;
}

/* Reads the whole file; a missing file reads as empty. The caller frees the result. */
static char *read_file(const char *file, size_t *len) {
    char *path = unix_path(file);
    FILE *f = fopen(path, "rb");
    free(path);
    char *buf = NULL;
    *len = 0;
    if (f) {
        char chunk[4096];
        size_t got;
        while ((got = fread(chunk, 1, sizeof chunk, f)) > 0) {
            buf = realloc(buf, *len + got + 1);
            memcpy(buf + *len, chunk, got);
            *len += got;
        }
        fclose(f);
    }
    if (!buf) buf = malloc(1);
    buf[*len] = '\0';
    return buf;
}

/* Drops the spaces around the text from *start to *end. */
static void trim(const char **start, const char **end) {
    while (*start < *end && isspace((unsigned char)**start)) (*start)++;
    while (*end > *start && isspace((unsigned char)(*end)[-1])) (*end)--;
}

/* Does the text from start to end, spaces around it dropped, equal name ignoring case? */
static int same_name(const char *start, const char *end, const char *name) {
    trim(&start, &end);
    return (size_t)(end - start) == strlen(name) && strncasecmp(start, name, end - start) == 0;
}

/* Where a key stands in buf: its line (start and end, without the line break), or -1;
 * whether its section is there; and after which line of the section a new key goes. */
struct place { long line_start, line_end, insert_at; int section_found; };

static struct place find_key(const char *buf, size_t len, const char *section, const char *key) {
    struct place at = { -1, -1, -1, 0 };
    int in_section = 0;
    for (size_t start = 0; start < len;) {
        const char *line = buf + start, *nl = memchr(line, '\n', len - start);
        size_t next = nl ? (size_t)(nl - buf) + 1 : len, end = nl ? (size_t)(nl - buf) : len;
        if (end > start && buf[end - 1] == '\r') end--;
        const char *text = line;
        while (text < buf + end && isspace((unsigned char)*text)) text++;
        if (*text == '[' && text < buf + end) {
            const char *close = memchr(text, ']', buf + end - text);
            in_section = close && same_name(text + 1, close, section);
            if (in_section) { at.section_found = 1; at.insert_at = next; }
        } else if (in_section && text < buf + end) {
            const char *eq = memchr(line, '=', end - start);
            if (eq && same_name(line, eq, key)) {
                at.line_start = start;
                at.line_end = end;
                return at;
            }
            at.insert_at = next;
        }
        start = next;
    }
    return at;
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                             char *buffer, int size, const char *file) {
    size_t len;
    char *buf = read_file(file, &len);
    struct place at = find_key(buf, len, section, key);
    const char *value = def, *end = def + strlen(def);
    if (at.line_start >= 0) {
        value = memchr(buf + at.line_start, '=', at.line_end - at.line_start) + 1;
        end = buf + at.line_end;
        trim(&value, &end);
    }
    int count = 0;
    if (size > 0) {
        count = end - value < size - 1 ? (int)(end - value) : size - 1;
        memcpy(buffer, value, count);
        buffer[count] = '\0';
    }
    free(buf);
    return count;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                               const char *file) {
    size_t len;
    char *buf = read_file(file, &len);
    struct place at = find_key(buf, len, section, key);
    size_t keep_to = len, resume_at = len;
    char *line = malloc(strlen(section) + strlen(key) + strlen(value) + 8);
    if (at.line_start >= 0) {
        keep_to = at.line_start;
        resume_at = at.line_end;
        sprintf(line, "%s=%s", key, value);
    } else if (at.section_found) {
        keep_to = resume_at = at.insert_at;
        sprintf(line, "%s=%s\r\n", key, value);
    } else {
        sprintf(line, "[%s]\r\n%s=%s\r\n", section, key, value);
    }
    /* Text added at the end of a file whose last line has no line break starts on a new line. */
    const char *before = keep_to == len && len > 0 && buf[len - 1] != '\n' ? "\r\n" : "";
    char *path = unix_path(file);
    FILE *f = fopen(path, "wb");
    free(path);
    int ok = f != NULL;
    if (ok) {
        fwrite(buf, 1, keep_to, f);
        fputs(before, f);
        fputs(line, f);
        fwrite(buf + resume_at, 1, len - resume_at, f);
        ok = fclose(f) == 0;
    }
    free(line);
    free(buf);
    return ok;
}

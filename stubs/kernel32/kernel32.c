/*
 * Stand-in for two functions of Windows' KERNEL32.DLL, for running the program on Linux under
 * Mono: GetPrivateProfileStringA and WritePrivateProfileStringA, which Form1's GetIni and PutIni
 * declare. It reads and writes INI files as Windows does: [section] headers and key=value lines,
 * section and key names compared without regard to case, a default when the key is missing, a new
 * file, section or key made when written, and `\` taken as a path separator. The program's
 * App.config maps KERNEL32.DLL to this library. Strings are UTF-8, as Mono passes them.
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

/* The path with Windows' separators turned into Linux ones. */
static char *local_path(const char *file)
{
    char *path = strdup(file), *p;
    for (p = path; *p; p++)
        if (*p == '\\')
            *p = '/';
    return path;
}

/* The file's whole text, or NULL when it can't be read. */
static char *read_all(const char *file)
{
    char *path = local_path(file), *text = NULL;
    FILE *f = fopen(path, "rb");
    free(path);
    if (!f)
        return NULL;
    fseek(f, 0, SEEK_END);
    long size = ftell(f);
    fseek(f, 0, SEEK_SET);
    text = malloc(size + 1);
    size = (long)fread(text, 1, size, f);
    text[size] = '\0';
    fclose(f);
    return text;
}

/* Start and end of `s` without surrounding white space. */
static void trim(const char **start, const char **end)
{
    while (*start < *end && isspace((unsigned char)**start))
        (*start)++;
    while (*end > *start && isspace((unsigned char)(*end)[-1]))
        (*end)--;
}

static int same(const char *start, const char *end, const char *name)
{
    return (size_t)(end - start) == strlen(name) && strncasecmp(start, name, end - start) == 0;
}

/*
 * Finds key in section of text. Sets the span of the section's last line (*sec_end: where a new
 * key goes), of the key's whole line and of its value. Returns 1 when the key is there, 0 when
 * only the section is, -1 when neither is.
 */
static int find(const char *text, const char *section, const char *key, const char **sec_end,
                const char **line, const char **line_end, const char **val, const char **val_end)
{
    int in_section = 0, found_section = -1;
    const char *p = text;
    while (*p) {
        const char *eol = strchr(p, '\n');
        const char *next = eol ? eol + 1 : p + strlen(p);
        const char *s = p, *e = eol ? eol : next;
        trim(&s, &e);
        if (s < e && *s == '[') {
            const char *close = memchr(s, ']', e - s);
            const char *ns = s + 1, *ne = close ? close : e;
            trim(&ns, &ne);
            in_section = same(ns, ne, section);
            if (in_section) {
                found_section = 0;
                *sec_end = next;
            }
        } else if (in_section) {
            if (s < e)
                *sec_end = next;
            const char *eq = memchr(s, '=', e - s);
            if (eq) {
                const char *ks = s, *ke = eq;
                trim(&ks, &ke);
                if (same(ks, ke, key)) {
                    const char *vs = eq + 1, *ve = e;
                    trim(&vs, &ve);
                    *line = p;
                    *line_end = next;
                    *val = vs;
                    *val_end = ve;
                    return 1;
                }
            }
        }
        p = next;
    }
    return found_section;
}

/* Bytes that the UTF-8 character starting with `lead` takes. */
static size_t char_bytes(unsigned char lead)
{
    return lead >= 0xF0 ? 4 : lead >= 0xE0 ? 3 : lead >= 0xC0 ? 2 : 1;
}

/*
 * Mono passes each String of a Visual Basic Declare as a writable buffer of its UTF-8 bytes and,
 * on return, reads back as many bytes as the String had UTF-16 units. Where a String holds
 * characters of more than one byte, that cuts one of them, and Mono throws. This leaves whole
 * characters in the part that is read back, padded with spaces: only the caller's own copy of an
 * argument changes, which GetIni and PutIni don't read again.
 */
static void keep_whole(const char *arg)
{
    char *s = (char *)arg;
    size_t bytes, units = 0, i, keep = 0;
    if (!s)
        return;
    bytes = strlen(s);
    for (i = 0; i < bytes; i += char_bytes((unsigned char)s[i]))
        units += char_bytes((unsigned char)s[i]) == 4 ? 2 : 1;
    if (units >= bytes)
        return;
    while (keep + char_bytes((unsigned char)s[keep]) <= units)
        keep += char_bytes((unsigned char)s[keep]);
    memset(s + keep, ' ', units - keep);
}

static unsigned int copy_out(char *buffer, unsigned int size, const char *s, size_t n)
{
    size_t whole = 0;
    if (size == 0)
        return 0;
    /* whole characters only, as many as fit */
    while (whole < n && whole + char_bytes((unsigned char)s[whole]) <= n &&
           whole + char_bytes((unsigned char)s[whole]) <= size - 1)
        whole += char_bytes((unsigned char)s[whole]);
    n = whole;
    memcpy(buffer, s, n);
    buffer[n] = '\0';
    return (unsigned int)n;
}

unsigned int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                                      char *buffer, unsigned int size, const char *file)
{
    char *text = read_all(file);
    const char *sec_end, *line, *line_end, *val, *val_end;
    unsigned int n;
    if (text && section && key && find(text, section, key, &sec_end, &line, &line_end, &val, &val_end) == 1) {
        if (val_end - val >= 2 && (*val == '"' || *val == '\'') && val_end[-1] == *val) {
            val++;
            val_end--;
        }
        n = copy_out(buffer, size, val, val_end - val);
    } else {
        const char *d = def ? def : "", *de = d + strlen(d);
        while (de > d && de[-1] == ' ')
            de--;
        n = copy_out(buffer, size, d, de - d);
    }
    free(text);
    keep_whole(section);
    keep_whole(key);
    keep_whole(def);
    keep_whole(file);
    return n;
}

static int write_string(const char *section, const char *key, const char *value,
                        const char *file)
{
    if (!section || !key)
        return 0;
    char *text = read_all(file);
    if (!text)
        text = strdup("");
    const char *sec_end, *line, *line_end, *val, *val_end;
    int where = find(text, section, key, &sec_end, &line, &line_end, &val, &val_end);
    const char *head_end, *tail;
    char *insert;
    size_t len = strlen(section) + strlen(key) + (value ? strlen(value) : 0) + 8;
    insert = malloc(len);
    insert[0] = '\0';
    if (where == 1) {
        head_end = line;
        tail = line_end;
        if (value)
            snprintf(insert, len, "%s=%s\n", key, value);
    } else if (!value) {
        free(insert);
        free(text);
        return 1;
    } else if (where == 0) {
        head_end = tail = sec_end;
        snprintf(insert, len, "%s=%s\n", key, value);
    } else {
        head_end = tail = text + strlen(text);
        snprintf(insert, len, "%s[%s]\n%s=%s\n",
                 (*text && head_end[-1] != '\n') ? "\n" : "", section, key, value);
    }
    char *path = local_path(file);
    FILE *f = fopen(path, "wb");
    free(path);
    if (!f) {
        free(insert);
        free(text);
        return 0;
    }
    fwrite(text, 1, head_end - text, f);
    if (where == 0 && head_end > text && head_end[-1] != '\n')
        fputc('\n', f);
    fputs(insert, f);
    fputs(tail, f);
    fclose(f);
    free(insert);
    free(text);
    return 1;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                               const char *file)
{
    int done = write_string(section, key, value, file);
    keep_whole(section);
    keep_whole(key);
    keep_whole(value);
    keep_whole(file);
    return done;
}

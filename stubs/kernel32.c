/* Stand-in for the two kernel32.dll calls that Form1 declares, GetPrivateProfileStringA and
 * WritePrivateProfileStringA, built as libkernel32.so beside the exe where the OS is not Windows.
 * It reads and writes a key of a section in an INI file; the backslashes in the file name become '/'. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static char *read_all(const char *path, size_t *len)
{
    FILE *f = fopen(path, "rb");
    char *buf;
    long n;
    if (!f) { *len = 0; return calloc(1, 1); }
    fseek(f, 0, SEEK_END);
    n = ftell(f);
    fseek(f, 0, SEEK_SET);
    buf = calloc(n + 1, 1);
    *len = fread(buf, 1, n, f);
    fclose(f);
    return buf;
}

static char *unix_path(const char *path)
{
    char *p = strdup(path), *c;
    for (c = p; *c; c++) if (*c == '\\') *c = '/';
    return p;
}

static const char *skip_space(const char *s, const char *end)
{
    while (s < end && (*s == ' ' || *s == '\t')) s++;
    return s;
}

static size_t trimmed(const char *s, const char *end)
{
    while (end > s && (end[-1] == ' ' || end[-1] == '\t' || end[-1] == '\r')) end--;
    return end - s;
}

/* Finds the key in the section. Sets *sect_end to where the section's last line ends (or NULL when
 * the section is missing), and *line, *line_end and *value to the key's line and its value. */
static int find_key(const char *text, const char *section, const char *key, const char **sect_end,
                    const char **line, const char **line_end, const char **value)
{
    const char *s = text;
    int in_section = 0;
    *sect_end = NULL;
    while (*s) {
        const char *e = strchr(s, '\n'), *next, *t;
        if (!e) e = s + strlen(s);
        next = *e ? e + 1 : e;
        t = skip_space(s, e);
        if (t < e && *t == '[') {
            const char *close = memchr(t, ']', e - t);
            in_section = close && (size_t)(close - t - 1) == strlen(section)
                         && strncasecmp(t + 1, section, close - t - 1) == 0;
        } else if (in_section) {
            const char *eq = memchr(t, '=', e - t);
            if (eq && trimmed(t, eq) == strlen(key) && strncasecmp(t, key, strlen(key)) == 0) {
                *line = s;
                *line_end = next;
                *value = skip_space(eq + 1, e);
                return 1;
            }
        }
        if (in_section) *sect_end = next;
        s = next;
    }
    return 0;
}

unsigned int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                                      char *out, unsigned int size, const char *file)
{
    char *path = unix_path(file);
    size_t len, n;
    char *text = read_all(path, &len);
    const char *sect_end, *line, *line_end, *value, *src = def;
    if (find_key(text, section, key, &sect_end, &line, &line_end, &value)) {
        const char *e = strchr(value, '\n');
        n = trimmed(value, e ? e : value + strlen(value));
        src = value;
    } else {
        n = strlen(def);
    }
    if (size == 0) n = 0;
    else if (n > size - 1) n = size - 1;
    memcpy(out, src, n);
    if (size) out[n] = 0;
    free(text);
    free(path);
    return (unsigned int)n;
}

unsigned int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                                        const char *file)
{
    char *path = unix_path(file);
    size_t len;
    char *text = read_all(path, &len);
    const char *sect_end, *line, *line_end, *v, *head_end, *tail;
    FILE *f;
    if (find_key(text, section, key, &sect_end, &line, &line_end, &v)) {
        head_end = line;
        tail = line_end;
    } else if (sect_end) {
        head_end = tail = sect_end;
    } else {
        head_end = tail = text + len;
    }
    f = fopen(path, "wb");
    if (!f) { free(text); free(path); return 0; }
    fwrite(text, 1, head_end - text, f);
    if (head_end > text && head_end[-1] != '\n') fputs("\n", f);
    if (!sect_end) fprintf(f, "[%s]\n", section);
    fprintf(f, "%s=%s\n", key, value);
    fputs(tail, f);
    fclose(f);
    free(text);
    free(path);
    return 1;
}

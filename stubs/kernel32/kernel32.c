/* Stand-in for two functions of Windows' kernel32.dll, used only off Windows.
 * Form1 declares GetPrivateProfileStringA and WritePrivateProfileStringA from "kernel32"; Mono finds
 * this library, built as libkernel32.so beside the program, for them. Both do the real INI work:
 * [section] and key=value lines, names compared case-insensitively, values trimmed of spaces. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static void trim(const char **from, const char **to)
{
    while (*from < *to && (**from == ' ' || **from == '\t'))
        (*from)++;
    while (*to > *from && ((*to)[-1] == ' ' || (*to)[-1] == '\t'))
        (*to)--;
}

static int same(const char *from, const char *to, const char *name)
{
    return (size_t)(to - from) == strlen(name) && strncasecmp(from, name, to - from) == 0;
}

/* The program builds the path Windows' way, with a backslash before c9.cfg. */
static char *unix_path(const char *file)
{
    char *path = strdup(file);
    for (char *c = path; *c; c++)
        if (*c == '\\')
            *c = '/';
    return path;
}

/* The whole file as one string, or NULL when it can't be read. */
static char *read_file(const char *path)
{
    FILE *f = fopen(path, "rb");
    if (!f)
        return NULL;
    size_t len = 0, cap = 4096, n;
    char *data = malloc(cap + 1);
    while ((n = fread(data + len, 1, cap - len, f)) > 0)
        if ((len += n) == cap)
            data = realloc(data, (cap *= 2) + 1);
    fclose(f);
    data[len] = '\0';
    return data;
}

struct spot {
    const char *section_end; /* after the section's last non-blank line; NULL when it is missing */
    const char *line, *line_end; /* the key's line without its line break; NULL when it is missing */
    const char *value, *value_end;
};

static void find(const char *data, const char *section, const char *key, struct spot *s)
{
    int inside = 0;
    memset(s, 0, sizeof *s);
    for (const char *line = data, *next; *line; line = next) {
        next = strchr(line, '\n');
        next = next ? next + 1 : line + strlen(line);
        const char *end = next;
        while (end > line && (end[-1] == '\n' || end[-1] == '\r'))
            end--;
        const char *from = line, *to = end;
        trim(&from, &to);
        if (from < to && *from == '[') {
            if (inside)
                return;
            const char *close = memchr(from, ']', to - from);
            const char *name = from + 1, *name_end = close ? close : to;
            trim(&name, &name_end);
            if ((inside = same(name, name_end, section)))
                s->section_end = next;
        } else if (inside && from < to) {
            s->section_end = next;
            const char *equals = memchr(from, '=', to - from);
            const char *name_end = equals;
            if (equals && !s->line) {
                trim(&from, &name_end);
                if (same(from, name_end, key)) {
                    s->line = line;
                    s->line_end = end;
                    s->value = equals + 1;
                    s->value_end = to;
                    trim(&s->value, &s->value_end);
                }
            }
        }
    }
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *fallback,
                             char *buffer, int size, const char *file)
{
    char *path = unix_path(file), *data = read_file(path);
    const char *from = fallback ? fallback : "", *to = from + strlen(from);
    struct spot s;
    if (data) {
        find(data, section, key, &s);
        if (s.line) {
            from = s.value;
            to = s.value_end;
        }
    }
    trim(&from, &to);
    int count = 0;
    if (size > 0) {
        count = to - from < size - 1 ? (int)(to - from) : size - 1;
        memcpy(buffer, from, count);
        buffer[count] = '\0';
    }
    free(data);
    free(path);
    return count;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value, const char *file)
{
    char *path = unix_path(file), *data = read_file(path);
    if (!data)
        data = strdup("");
    const char *newline = !*data || strstr(data, "\r\n") ? "\r\n" : "\n";
    const char *rest;
    struct spot s;
    find(data, section, key, &s);
    FILE *f = fopen(path, "wb");
    int ok = f != NULL;
    if (f) {
        if (s.line) {
            fwrite(data, 1, s.line - data, f);
            fprintf(f, "%s=%s", key, value);
            rest = s.line_end;
        } else if (s.section_end) {
            fwrite(data, 1, s.section_end - data, f);
            if (s.section_end[-1] != '\n')
                fputs(newline, f);
            fprintf(f, "%s=%s%s", key, value, newline);
            rest = s.section_end;
        } else {
            fputs(data, f);
            if (*data && data[strlen(data) - 1] != '\n')
                fputs(newline, f);
            fprintf(f, "[%s]%s%s=%s%s", section, newline, key, value, newline);
            rest = "";
        }
        fputs(rest, f);
        ok = !ferror(f) & (fclose(f) == 0);
    }
    free(data);
    free(path);
    return ok;
}

/*
 * Stand-in for the two INI functions of Windows' kernel32 that modCommon declares
 * (GetPrivateProfileStringA, WritePrivateProfileStringA), built as libkernel32.so so that
 * Mono finds it for `Lib "kernel32"`. Plain INI files: "[section]" lines and "key=value"
 * lines; section and key names match without regard to case; "\" in a file name is a path
 * separator, as on Windows.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

static char *unix_path(const char *file)
{
    char *path = strdup(file), *p;
    for (p = path; *p; p++)
        if (*p == '\\') *p = '/';
    return path;
}

static char *read_all(const char *file)
{
    char *path = unix_path(file), *text;
    FILE *f = fopen(path, "rb");
    long n = 0;
    free(path);
    if (f && fseek(f, 0, SEEK_END) == 0) n = ftell(f);
    text = calloc(n + 1, 1);
    if (f) {
        rewind(f);
        n = (long)fread(text, 1, n, f);
        text[n] = '\0';
        fclose(f);
    }
    return text;
}

static const char *trim(const char *s, size_t *len)
{
    while (*len && isspace((unsigned char)*s)) s++, (*len)--;
    while (*len && isspace((unsigned char)s[*len - 1])) (*len)--;
    return s;
}

static int name_is(const char *s, size_t len, const char *name)
{
    return len == strlen(name) && strncasecmp(s, name, len) == 0;
}

/* Finds the key's line in the section. *end gets the end of the section's last line (the
 * place for a new key), or -1 when the section is absent. */
static const char *find_key(const char *text, const char *section, const char *key,
                            long *end, const char **value, size_t *value_len)
{
    const char *line = text;
    int inside = 0;
    *end = -1;
    while (*line) {
        const char *next = strchr(line, '\n');
        size_t len = next ? (size_t)(next - line) : strlen(line);
        size_t tlen = len;
        const char *t = trim(line, &tlen);
        next = next ? next + 1 : line + len;
        if (tlen && t[0] == '[') {
            const char *close = memchr(t, ']', tlen);
            size_t nlen = close ? (size_t)(close - t - 1) : tlen - 1;
            const char *n = trim(t + 1, &nlen);
            inside = name_is(n, nlen, section);
            if (inside) *end = next - text;
        } else if (inside) {
            const char *eq = memchr(t, '=', tlen);
            if (tlen) *end = next - text;
            if (eq) {
                size_t klen = eq - t, vlen = tlen - klen - 1;
                const char *k = trim(t, &klen);
                if (name_is(k, klen, key)) {
                    *value = trim(eq + 1, &vlen);
                    *value_len = vlen;
                    return line;
                }
            }
        }
        line = next;
    }
    return NULL;
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                             char *buf, int size, const char *file)
{
    char *text = read_all(file);
    const char *value = def ? def : "";
    size_t len = strlen(value);
    long end;
    if (size <= 0) {
        free(text);
        return 0;
    }
    if (!find_key(text, section, key, &end, &value, &len))
        value = trim(value, &len);
    if (len > (size_t)size - 1) len = size - 1;
    memcpy(buf, value, len);
    buf[len] = '\0';
    free(text);
    return (int)len;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                               const char *file)
{
    char *text = read_all(file), *path = unix_path(file);
    const char *old, *rest;
    size_t old_len;
    long end;
    const char *line = find_key(text, section, key, &end, &old, &old_len);
    FILE *f = fopen(path, "wb");
    free(path);
    if (!f) {
        free(text);
        return 0;
    }
    if (line) {
        rest = strchr(line, '\n');
        fwrite(text, 1, line - text, f);
        fprintf(f, "%s=%s\n", key, value);
        fputs(rest ? rest + 1 : "", f);
    } else if (end >= 0) {
        fwrite(text, 1, end, f);
        if (end && text[end - 1] != '\n') fputc('\n', f);
        fprintf(f, "%s=%s\n", key, value);
        fputs(text + end, f);
    } else {
        fputs(text, f);
        if (*text && text[strlen(text) - 1] != '\n') fputc('\n', f);
        fprintf(f, "[%s]\n%s=%s\n", section, key, value);
    }
    fclose(f);
    free(text);
    return 1;
}

/*
 * Stand-in for the two INI functions of the Windows kernel32.dll that INIAccess
 * (ValteNor/mdlAllgemein_Mini.vb) declares. Mono loads it as libkernel32.so from the
 * programs' folder and passes the VB "ByVal ... As String" parameters as UTF-8 char*, the
 * return buffer included; the caller cuts that buffer by the returned count, so the count is in
 * characters. Sections and keys match regardless of case, as on Windows. Paths arrive as
 * Windows paths and are read with "/" for "\".
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

typedef struct { char **lines; int count; } Ini;

static char *unix_path(const char *path)
{
    char *p = strdup(path), *c;
    for (c = p; *c; c++) if (*c == '\\') *c = '/';
    return p;
}

static void ini_load(const char *path, Ini *ini)
{
    char *file = unix_path(path), buffer[8192];
    FILE *f = fopen(file, "r");
    ini->lines = NULL; ini->count = 0;
    if (f) {
        while (fgets(buffer, sizeof buffer, f)) {
            buffer[strcspn(buffer, "\r\n")] = 0;
            ini->lines = realloc(ini->lines, sizeof(char *) * (ini->count + 1));
            ini->lines[ini->count++] = strdup(buffer);
        }
        fclose(f);
    }
    free(file);
}

static int ini_save(const char *path, Ini *ini)
{
    char *file = unix_path(path);
    FILE *f = fopen(file, "w");
    int i;
    free(file);
    if (!f) return 0;
    for (i = 0; i < ini->count; i++) fprintf(f, "%s\r\n", ini->lines[i]);
    return fclose(f) == 0;
}

static void ini_free(Ini *ini)
{
    int i;
    for (i = 0; i < ini->count; i++) free(ini->lines[i]);
    free(ini->lines);
}

/* Copies s without leading and trailing blanks into a new string. */
static char *trimmed(const char *s, size_t n)
{
    char *t;
    while (n && isspace((unsigned char)*s)) { s++; n--; }
    while (n && isspace((unsigned char)s[n - 1])) n--;
    t = malloc(n + 1); memcpy(t, s, n); t[n] = 0;
    return t;
}

/* The section name of a "[name]" line, or NULL for any other line. */
static char *section_of(const char *line)
{
    const char *s = line, *e;
    while (isspace((unsigned char)*s)) s++;
    if (*s != '[' || !(e = strchr(s, ']'))) return NULL;
    return trimmed(s + 1, e - s - 1);
}

/* The key of a "key=value" line, or NULL. */
static char *key_of(const char *line)
{
    const char *e = strchr(line, '=');
    return e ? trimmed(line, e - line) : NULL;
}

static int same(char *allocated, const char *name)
{
    int r = allocated && strcasecmp(allocated, name) == 0;
    free(allocated);
    return r;
}

/* Line index of the section header, or -1; *end receives the line after its last line. */
static int find_section(Ini *ini, const char *section, int *end)
{
    int i, start = -1;
    for (i = 0; i < ini->count; i++) {
        char *name = section_of(ini->lines[i]);
        if (name && start >= 0) { free(name); break; }
        if (same(name, section)) start = i;
    }
    *end = i;
    return start;
}

static int find_key(Ini *ini, int start, int end, const char *key)
{
    int i;
    for (i = start + 1; i < end; i++)
        if (same(key_of(ini->lines[i]), key)) return i;
    return -1;
}

/* Number of UTF-8 characters in s. */
static int characters(const char *s)
{
    int n = 0;
    for (; *s; s++) if (((unsigned char)*s & 0xC0) != 0x80) n++;
    return n;
}

int GetPrivateProfileStringW(const char *app, const char *key, const char *def,
                             char *ret, int size, const char *file)
{
    Ini ini;
    int end, start, line;
    char *value = NULL;
    size_t n;

    if (!ret || size <= 0) return 0;
    ini_load(file, &ini);
    if (app && key && (start = find_section(&ini, app, &end)) >= 0
        && (line = find_key(&ini, start, end, key)) >= 0) {
        const char *v = strchr(ini.lines[line], '=') + 1;
        value = trimmed(v, strlen(v));
        n = strlen(value);
        if (n >= 2 && (value[0] == '"' || value[0] == '\'') && value[n - 1] == value[0]) {
            memmove(value, value + 1, n - 2); value[n - 2] = 0;
        }
    }
    if (!value) value = trimmed(def ? def : "", def ? strlen(def) : 0);
    ini_free(&ini);

    n = strlen(value);
    if (n > (size_t)size - 1) {                     /* cut, but not inside a character */
        n = size - 1;
        while (n && ((unsigned char)value[n] & 0xC0) == 0x80) n--;
    }
    memcpy(ret, value, n); ret[n] = 0;
    free(value);
    return characters(ret);
}

/* value NULL deletes the key, key NULL deletes the whole section. */
int WritePrivateProfileStringW(const char *app, const char *key, const char *value, const char *file)
{
    Ini ini;
    int end, start, line, i, ok;
    char *text = NULL;

    if (!app) return 0;
    ini_load(file, &ini);
    start = find_section(&ini, app, &end);
    if (!key || !value) {
        int from = -1, to = -1;
        if (start >= 0 && !key) { from = start; to = end; }
        else if (start >= 0 && (line = find_key(&ini, start, end, key)) >= 0) { from = line; to = line + 1; }
        if (from < 0) { ini_free(&ini); return 1; }
        for (i = from; i < to; i++) free(ini.lines[i]);
        memmove(ini.lines + from, ini.lines + to, sizeof(char *) * (ini.count - to));
        ini.count -= to - from;
    } else {
        text = malloc(strlen(key) + strlen(value) + 2);
        sprintf(text, "%s=%s", key, value);
        if (start < 0) {
            ini.lines = realloc(ini.lines, sizeof(char *) * (ini.count + 1));
            start = ini.count++;
            ini.lines[start] = malloc(strlen(app) + 3);
            sprintf(ini.lines[start], "[%s]", app);
            end = ini.count;
        }
        if ((line = find_key(&ini, start, end, key)) >= 0) {
            free(ini.lines[line]);
            ini.lines[line] = text;
        } else {
            while (end > start + 1 && ini.lines[end - 1][strspn(ini.lines[end - 1], " \t")] == 0) end--;
            ini.lines = realloc(ini.lines, sizeof(char *) * (ini.count + 1));
            memmove(ini.lines + end + 1, ini.lines + end, sizeof(char *) * (ini.count - end));
            ini.lines[end] = text;
            ini.count++;
        }
    }
    ok = ini_save(file, &ini);
    ini_free(&ini);
    return ok;
}

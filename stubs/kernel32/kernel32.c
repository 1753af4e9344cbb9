/*
 * Stand-in for the three Windows kernel32 functions the program declares
 * (DorvaVex CIni: GetPrivateProfileString, WritePrivateProfileString; IXTADOR ThisSystem: ExitProcess).
 * Written for this project; built by the build into libkernel32.so next to the program.
 * Mono passes strings as UTF-8, so INI files are read and written as UTF-8 text.
 * A path's backslashes are taken as '/'. Section and key names compare without regard to case.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>
#include <unistd.h>

static char *path_of(const char *name) {
    char *p = strdup(name ? name : "");
    for (char *c = p; *c; c++) if (*c == '\\') *c = '/';
    return p;
}

static char *read_all(const char *file) {
    char *p = path_of(file);
    FILE *f = fopen(p, "rb");
    free(p);
    if (!f) return NULL;
    fseek(f, 0, SEEK_END);
    long n = ftell(f);
    fseek(f, 0, SEEK_SET);
    char *d = malloc(n + 1);
    n = (long)fread(d, 1, n, f);
    d[n] = 0;
    fclose(f);
    return d;
}

static char *trim(char *s) {
    while (*s == ' ' || *s == '\t') s++;
    char *e = s + strlen(s);
    while (e > s && (e[-1] == ' ' || e[-1] == '\t' || e[-1] == '\r' || e[-1] == '\n')) *--e = 0;
    return s;
}

/* Section name of a "[name]" line, or NULL. */
static char *section_of(char *line) {
    char *s = trim(line);
    if (*s != '[') return NULL;
    char *e = strchr(s, ']');
    if (!e) return NULL;
    *e = 0;
    return trim(s + 1);
}

static int copy_out(char *buf, int size, const char *value) {
    if (!buf || size <= 0) return 0;
    int n = (int)strlen(value);
    if (n > size - 1) {
        n = size - 1;
        while (n > 0 && ((unsigned char)value[n] & 0xC0) == 0x80) n--; /* keep whole UTF-8 characters */
    }
    memcpy(buf, value, n);
    buf[n] = 0;
    return n;
}

int GetPrivateProfileString(const char *app, const char *key, const char *def, char *buf, int size, const char *file) {
    char *data = read_all(file);
    const char *found = NULL;
    char *line, *save = NULL, *value = NULL;
    int in = 0;
    if (data && app && key) {
        for (line = strtok_r(data, "\n", &save); line; line = strtok_r(NULL, "\n", &save)) {
            char copy[4096];
            strncpy(copy, line, sizeof copy - 1);
            copy[sizeof copy - 1] = 0;
            char *sec = section_of(copy);
            if (sec) { in = strcasecmp(sec, app) == 0; continue; }
            char *eq = strchr(line, '=');
            if (!in || !eq || *trim(line) == ';') continue;
            *eq = 0;
            if (strcasecmp(trim(line), key) == 0) {
                value = trim(eq + 1);
                size_t n = strlen(value);
                if (n >= 2 && (value[0] == '"' || value[0] == '\'') && value[n - 1] == value[0]) { value[n - 1] = 0; value++; }
                found = value;
                break;
            }
        }
    }
    int n;
    if (found) n = copy_out(buf, size, found);
    else {
        char *d = strdup(def ? def : "");
        n = copy_out(buf, size, trim(d));
        free(d);
    }
    free(data);
    return n;
}

/* A NULL key removes the section, a NULL value removes the key; otherwise the key is set or added. */
int WritePrivateProfileString(const char *app, const char *key, const char *value, const char *file) {
    if (!app) return 0;
    char *data = read_all(file);
    if (!data) data = strdup("");
    size_t cap = strlen(data) + strlen(app) + (key ? strlen(key) : 0) + (value ? strlen(value) : 0) + 16;
    char *out = malloc(cap);
    size_t len = 0;
    int in = 0, seen = 0, done = 0;
    char *p = data;
#define PUT(s, n) do { memcpy(out + len, (s), (n)); len += (n); } while (0)
    while (*p) {
        char *nl = strchr(p, '\n');
        size_t ln = nl ? (size_t)(nl - p + 1) : strlen(p);
        char copy[4096];
        size_t cn = ln < sizeof copy - 1 ? ln : sizeof copy - 1;
        memcpy(copy, p, cn);
        copy[cn] = 0;
        char *sec = section_of(copy);
        int skip = 0;
        if (sec) {
            if (in && !done && key && value) { len += sprintf(out + len, "%s=%s\r\n", key, value); done = 1; }
            in = strcasecmp(sec, app) == 0;
            if (in) seen = 1;
            if (in && !key) skip = 1;
        } else if (in) {
            if (!key) skip = 1;
            else {
                char *eq = strchr(copy, '=');
                if (eq) {
                    *eq = 0;
                    if (strcasecmp(trim(copy), key) == 0) {
                        skip = 1;
                        if (value && !done) { len += sprintf(out + len, "%s=%s\r\n", key, value); done = 1; }
                    }
                }
            }
        }
        if (!skip) PUT(p, ln);
        p += ln;
    }
    if (key && value && !done) {
        if (len && out[len - 1] != '\n') PUT("\r\n", 2);
        if (!seen || !in) len += sprintf(out + len, "[%s]\r\n", app);
        len += sprintf(out + len, "%s=%s\r\n", key, value);
    }
    char *path = path_of(file);
    FILE *f = fopen(path, "wb");
    free(path);
    int ok = 0;
    if (f) { ok = fwrite(out, 1, len, f) == len; fclose(f); }
    free(out);
    free(data);
    return ok;
}

void ExitProcess(unsigned int code) {
    fflush(NULL);
    _exit((int)code);
}

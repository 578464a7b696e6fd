/* Stand-in for the INI functions of Windows' KERNEL32.DLL that src/RWINIFile.vb declares
 * (GetPrivateProfileStringA, GetPrivateProfileIntA, WritePrivateProfileStringA), doing the same
 * INI work on a file here. stubs/board builds it with gcc and maps KERNEL32.DLL to it in
 * stubs/mono.config. Sections and keys match without regard to case, as on Windows. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

#define MAX_LINES 1024
#define LINE_SIZE 4096

static int read_lines(const char *file, char lines[][LINE_SIZE]) {
    FILE *f = fopen(file, "r");
    int n = 0;
    if (!f) return 0;
    while (n < MAX_LINES && fgets(lines[n], LINE_SIZE, f)) {
        lines[n][strcspn(lines[n], "\r\n")] = 0;
        n++;
    }
    fclose(f);
    return n;
}

static char *trim(char *s) {
    char *e;
    while (isspace((unsigned char)*s)) s++;
    e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

/* The section name of a "[name]" line, or NULL for any other line. */
static char *section_of(const char *line, char *name) {
    const char *s = line, *e;
    while (isspace((unsigned char)*s)) s++;
    if (*s != '[' || !(e = strchr(s, ']'))) return NULL;
    memcpy(name, s + 1, e - s - 1);
    name[e - s - 1] = 0;
    return trim(name);
}

/* Splits a "key=value" line in place; returns the key, or NULL. */
static char *key_of(char *line, char **value) {
    char *eq = strchr(line, '=');
    if (!eq || line[0] == ';') return NULL;
    *eq = 0;
    *value = trim(eq + 1);
    return trim(line);
}

static int copy_out(char *out, int size, const char *text) {
    int len = (int)strlen(text);
    if (size <= 0) return 0;
    if (len > size - 1) len = size - 1;
    memcpy(out, text, len);
    out[len] = 0;
    return len;
}

int GetPrivateProfileStringA(const char *app, const char *key, const char *def, char *out, int size, const char *file) {
    static char lines[MAX_LINES][LINE_SIZE];
    char name[LINE_SIZE], *value, *k;
    int n = read_lines(file, lines), i, in = 0, used = 0;
    for (i = 0; i < n; i++) {
        char *sec = section_of(lines[i], name);
        if (sec) { in = strcasecmp(sec, app) == 0; continue; }
        if (!in || !(k = key_of(lines[i], &value))) continue;
        if (key == NULL) {
            int len = (int)strlen(k);
            if (used + len + 2 > size) break;
            memcpy(out + used, k, len + 1);
            used += len + 1;
        } else if (strcasecmp(k, key) == 0) {
            return copy_out(out, size, value);
        }
    }
    if (key == NULL) {
        if (size > 0) out[used] = 0;
        return used;
    }
    return copy_out(out, size, def ? def : "");
}

int GetPrivateProfileIntA(const char *app, const char *key, int def, const char *file) {
    char buf[LINE_SIZE];
    if (GetPrivateProfileStringA(app, key, "\x01", buf, sizeof buf, file) == 1 && buf[0] == 1) return def;
    return (int)strtol(buf, NULL, 10);
}

int WritePrivateProfileStringA(const char *app, const char *key, const char *str, const char *file) {
    static char lines[MAX_LINES][LINE_SIZE];
    char name[LINE_SIZE], copy[LINE_SIZE], *value, *k;
    int n = read_lines(file, lines), i, in = 0, found = -1, last = -1, done = 0;
    FILE *f;
    if (app == NULL) return 0;
    for (i = 0; i < n; i++) {
        char *sec = section_of(lines[i], name);
        if (sec) { in = strcasecmp(sec, app) == 0; if (in) found = last = i; continue; }
        if (!in) continue;
        if (lines[i][0]) last = i;
        strcpy(copy, lines[i]);
        if (key && (k = key_of(copy, &value)) && strcasecmp(k, key) == 0) { found = i; done = 1; break; }
    }
    if (!(f = fopen(file, "w"))) return 0;
    for (i = 0; i < n; i++) {
        if (key == NULL && found >= 0 && i >= found) {        /* drop the whole section */
            if (i > found && section_of(lines[i], name)) found = -1; else continue;
        }
        if (done && i == found) {                              /* the key's own line */
            if (str) fprintf(f, "%s=%s\r\n", key, str);
            continue;
        }
        fprintf(f, "%s\r\n", lines[i]);
        if (!done && key && str && i == last) { fprintf(f, "%s=%s\r\n", key, str); done = 1; }
    }
    if (!done && key && str && last < 0) fprintf(f, "[%s]\r\n%s=%s\r\n", app, key, str);
    fclose(f);
    return 1;
}

/* Stand-in for the INI profile functions of Windows' kernel32.dll, built as libkernel32.so, the
   name Mono probes beside the program for Lib "kernel32". It holds the ANSI calls that
   CArchivoInicio declares and reads and writes real INI files: sections and keys compare without
   case, a missing key gives the default, the first write creates the file, a null value deletes
   the key and a null key deletes the section. Backslashes in the file name are taken as '/'. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

typedef struct { char **line; int count; } Ini;

static char *trim(char *s) {
    while (isspace((unsigned char)*s)) s++;
    char *e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

static char *unix_path(const char *file) {
    char *p = strdup(file), *c;
    for (c = p; *c; c++) if (*c == '\\') *c = '/';
    return p;
}

static void load(Ini *ini, const char *file) {
    char *path = unix_path(file), buf[4096];
    FILE *f = fopen(path, "r");
    ini->line = NULL; ini->count = 0;
    free(path);
    if (!f) return;
    while (fgets(buf, sizeof buf, f)) {
        buf[strcspn(buf, "\r\n")] = 0;
        ini->line = realloc(ini->line, (ini->count + 1) * sizeof(char *));
        ini->line[ini->count++] = strdup(buf);
    }
    fclose(f);
}

static int save(Ini *ini, const char *file) {
    char *path = unix_path(file);
    FILE *f = fopen(path, "w");
    free(path);
    if (!f) return 0;
    for (int i = 0; i < ini->count; i++) fprintf(f, "%s\r\n", ini->line[i]);
    return fclose(f) == 0;
}

static void release(Ini *ini) {
    for (int i = 0; i < ini->count; i++) free(ini->line[i]);
    free(ini->line);
}

/* The section name of a "[name]" line into out, or 0 when the line is no section header. */
static int header(const char *line, char *out, size_t size) {
    while (isspace((unsigned char)*line)) line++;
    if (*line != '[') return 0;
    snprintf(out, size, "%s", line + 1);
    out[strcspn(out, "]")] = 0;
    char *t = trim(out);
    memmove(out, t, strlen(t) + 1);
    return 1;
}

/* The key of a "key=value" line into out, and a pointer to its value; NULL for other lines. */
static const char *entry(const char *line, char *out, size_t size) {
    const char *eq = strchr(line, '=');
    if (!eq || line[strspn(line, " \t")] == ';') return NULL;
    snprintf(out, size, "%.*s", (int)(eq - line), line);
    char *t = trim(out);
    memmove(out, t, strlen(t) + 1);
    return eq + 1;
}

/* Line range [first, end) of the section's keys; first is -1 when the section is absent. */
static void find_section(Ini *ini, const char *section, int *first, int *end) {
    char name[1024], want[1024];
    snprintf(want, sizeof want, "%s", section);
    char *w = trim(want);
    *first = -1; *end = ini->count;
    for (int i = 0; i < ini->count; i++) {
        if (!header(ini->line[i], name, sizeof name)) continue;
        if (*first >= 0) { *end = i; return; }
        if (!strcasecmp(name, w)) *first = i + 1;
    }
}

static int find_key(Ini *ini, int first, int end, const char *key) {
    char name[1024], want[1024];
    snprintf(want, sizeof want, "%s", key);
    char *w = trim(want);
    for (int i = first; i >= 0 && i < end; i++)
        if (entry(ini->line[i], name, sizeof name) && !strcasecmp(name, w)) return i;
    return -1;
}

/* A list of NUL-terminated strings ending in one more NUL. Returns the characters copied without
   the last NUL, or size - 2 when the list was cut short, as Windows does. */
typedef struct { char *buf; int size, used, full; } List;

static void add(List *l, const char *s) {
    int n = strlen(s);
    if (l->full || l->size < 2) { l->full = 1; return; }
    if (l->used + n + 1 > l->size - 1) {
        n = l->size - 2 - l->used;
        if (n < 0) n = 0;
        l->full = 1;
    }
    memcpy(l->buf + l->used, s, n);
    l->used += n;
    l->buf[l->used++] = 0;
}

static int finish(List *l) {
    if (l->size < 1) return 0;
    if (l->size < 2) { l->buf[0] = 0; return 0; }
    l->buf[l->used < l->size ? l->used : l->size - 1] = 0;
    return l->full ? l->size - 2 : l->used;
}

static int copy_string(char *buf, int size, const char *s) {
    if (size < 1) return 0;
    snprintf(buf, size, "%s", s);
    return strlen(buf);
}

int GetPrivateProfileSectionNamesA(char *buf, int size, const char *file) {
    Ini ini; List l = { buf, size, 0, 0 }; char name[1024];
    if (!buf) return 0;
    load(&ini, file);
    for (int i = 0; i < ini.count; i++)
        if (header(ini.line[i], name, sizeof name)) add(&l, name);
    release(&ini);
    return finish(&l);
}

int GetPrivateProfileSectionA(const char *section, char *buf, int size, const char *file) {
    Ini ini; List l = { buf, size, 0, 0 }; int first, end; char key[1024], line[4096];
    if (!buf) return 0;
    load(&ini, file);
    find_section(&ini, section ? section : "", &first, &end);
    for (int i = first; i >= 0 && i < end; i++) {
        const char *value = entry(ini.line[i], key, sizeof key);
        snprintf(line, sizeof line, "%s", ini.line[i]);
        char *t = trim(line);
        if (!*t || *t == ';') continue;
        if (value) {
            char v[4096];
            snprintf(v, sizeof v, "%s", value);
            snprintf(line, sizeof line, "%s=%s", key, trim(v));
            t = line;
        }
        add(&l, t);
    }
    release(&ini);
    return finish(&l);
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *def, char *buf,
                             int size, const char *file) {
    Ini ini; int first, end, n; char d[4096], name[1024];
    if (!buf || size < 1) return 0;
    snprintf(d, sizeof d, "%s", def ? def : "");
    for (n = strlen(d); n > 0 && d[n - 1] == ' '; n--) d[n - 1] = 0;
    if (!section) return GetPrivateProfileSectionNamesA(buf, size, file);
    load(&ini, file);
    find_section(&ini, section, &first, &end);
    if (!key) {
        List l = { buf, size, 0, 0 };
        for (int i = first; i >= 0 && i < end; i++)
            if (entry(ini.line[i], name, sizeof name)) add(&l, name);
        release(&ini);
        return l.used ? finish(&l) : copy_string(buf, size, d);
    }
    int i = find_key(&ini, first, end, key);
    if (i < 0) { release(&ini); return copy_string(buf, size, d); }
    char v[4096];
    snprintf(v, sizeof v, "%s", entry(ini.line[i], name, sizeof name));
    char *t = trim(v);
    n = strlen(t);
    if (n >= 2 && (*t == '"' || *t == '\'') && t[n - 1] == *t) { t[n - 1] = 0; t++; }
    n = copy_string(buf, size, t);
    release(&ini);
    return n;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                               const char *file) {
    Ini ini; int first, end, i, ok;
    if (!section) return 0;
    load(&ini, file);
    find_section(&ini, section, &first, &end);
    if (!key) {                                      /* delete the whole section */
        if (first < 0) { release(&ini); return 1; }
        for (i = first - 1; i < end; i++) free(ini.line[i]);
        memmove(ini.line + first - 1, ini.line + end, (ini.count - end) * sizeof(char *));
        ini.count -= end - first + 1;
    } else if (!value) {                             /* delete the key */
        i = find_key(&ini, first, end, key);
        if (i < 0) { release(&ini); return 1; }
        free(ini.line[i]);
        memmove(ini.line + i, ini.line + i + 1, (ini.count - i - 1) * sizeof(char *));
        ini.count--;
    } else {
        char name[1024], *line;
        i = find_key(&ini, first, end, key);
        if (i >= 0) entry(ini.line[i], name, sizeof name);     /* keeps the key's own spelling */
        else snprintf(name, sizeof name, "%s", key);
        line = malloc(strlen(name) + strlen(value) + 2);
        sprintf(line, "%s=%s", name, value);
        if (i >= 0) { free(ini.line[i]); ini.line[i] = line; }
        else {
            ini.line = realloc(ini.line, (ini.count + 2) * sizeof(char *));
            if (first < 0) {                         /* a new section at the end */
                ini.line[ini.count] = malloc(strlen(section) + 3);
                sprintf(ini.line[ini.count++], "[%s]", section);
                ini.line[ini.count++] = line;
            } else {                                 /* after the section's last entry */
                while (end > first && !ini.line[end - 1][strspn(ini.line[end - 1], " \t")]) end--;
                memmove(ini.line + end + 1, ini.line + end, (ini.count - end) * sizeof(char *));
                ini.line[end] = line;
                ini.count++;
            }
        }
    }
    ok = save(&ini, file);
    release(&ini);
    return ok;
}

/* Stand-in for the two Windows ini functions IniFile.vb declares (GetPrivateProfileStringA,
   WritePrivateProfileStringA): reads and writes a real ini file; '\' in paths becomes '/'. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

static char *fixpath(const char *p) {
    char *s = strdup(p ? p : ""), *c;
    for (c = s; *c; c++) if (*c == '\\') *c = '/';
    return s;
}

static char *trim(char *s) {
    char *e;
    while (isspace((unsigned char)*s)) s++;
    e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

/* Reads the file into lines; returns the count (lines are malloc'd). */
static int readlines(const char *path, char ***out) {
    FILE *f = fopen(path, "r");
    char buf[4096]; int n = 0, cap = 16;
    char **l = malloc(cap * sizeof *l);
    if (f) {
        while (fgets(buf, sizeof buf, f)) {
            buf[strcspn(buf, "\r\n")] = 0;
            if (n == cap) l = realloc(l, (cap *= 2) * sizeof *l);
            l[n++] = strdup(buf);
        }
        fclose(f);
    }
    *out = l;
    return n;
}

/* 1 when line is "[section]", sets *name to the trimmed name in a scratch buffer. */
static int section_of(const char *line, char *name, size_t sz) {
    char tmp[4096], *t, *e;
    snprintf(tmp, sizeof tmp, "%s", line);
    t = trim(tmp);
    if (*t != '[' || !(e = strchr(t, ']'))) return 0;
    *e = 0;
    snprintf(name, sz, "%s", trim(t + 1));
    return 1;
}

/* 1 when line is "key=value" for key; *val points into line. */
static int key_of(char *line, const char *key, char **val) {
    char *eq = strchr(line, '='), k[4096];
    if (!eq || *trim(line) == ';') return 0;
    snprintf(k, sizeof k, "%.*s", (int)(eq - line), line);
    if (strcasecmp(trim(k), key)) return 0;
    *val = eq + 1;
    return 1;
}

int GetPrivateProfileStringA(const char *app, const char *key, const char *def, char *ret, int size, const char *file) {
    char **l, name[4096], *val = NULL, *path = fixpath(file);
    int n = readlines(path, &l), i, in = 0, len;
    const char *res = def ? def : "";
    for (i = 0; i < n; i++) {
        if (section_of(l[i], name, sizeof name)) { in = app && !strcasecmp(name, app); continue; }
        if (in && key && key_of(l[i], key, &val)) { res = trim(val); break; }
    }
    len = (int)strlen(res);
    if (size > 0) {
        if (len >= size) len = size - 1;
        memcpy(ret, res, len);
        ret[len] = 0;
    }
    for (i = 0; i < n; i++) free(l[i]);
    free(l); free(path);
    return len;
}

int WritePrivateProfileStringA(const char *app, const char *key, const char *value, const char *file) {
    char **l, name[4096], *val, *path = fixpath(file);
    int n = readlines(path, &l), i, in = 0, done = 0, last = -1;
    FILE *f;
    for (i = 0; i < n; i++) {
        if (section_of(l[i], name, sizeof name)) in = !strcasecmp(name, app);
        else if (!in || (key && (done || !key_of(l[i], key, &val)))) { if (in) last = i; continue; }
        if (in && !key) { free(l[i]); l[i] = NULL; continue; }       /* no key: the section goes */
        if (in && key && !section_of(l[i], name, sizeof name)) {     /* the key's line */
            free(l[i]);
            l[i] = NULL;
            if (value) { l[i] = malloc(strlen(key) + strlen(value) + 2); sprintf(l[i], "%s=%s", key, value); }
            done = 1;
        }
        if (in) last = i;
    }
    if (!(f = fopen(path, "w"))) { free(path); return 0; }
    for (i = 0; i < n; i++) {
        if (l[i]) fprintf(f, "%s\n", l[i]);
        if (key && value && !done && i == last) { fprintf(f, "%s=%s\n", key, value); done = 1; }
        free(l[i]);
    }
    if (key && value && !done) fprintf(f, "[%s]\n%s=%s\n", app, key, value);
    fclose(f); free(l); free(path);
    return 1;
}

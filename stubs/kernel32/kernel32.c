/* Stand-in for the two INI calls of the Windows kernel32 library that versione declares
   (GetPrivateProfileString, WritePrivateProfileString), built as a native library that
   Utility.dll.config maps kernel32.dll to under Mono. Mono marshals a VB "Declare Auto" string
   as UTF-8 here and looks up the plain name first.
   A path that starts with c: or C: stands under $CRM_DRIVE_C (default: the folder c in the
   current directory), with backslashes turned into '/' and the rest lower-cased; any other
   path is used as is. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>

static char *map_path(const char *p)
{
    if ((p[0] == 'c' || p[0] == 'C') && p[1] == ':') {
        const char *base = getenv("CRM_DRIVE_C");
        if (base == NULL || *base == 0) base = "c";
        char *r = malloc(strlen(base) + strlen(p) + 2), *q;
        strcpy(r, base);
        q = r + strlen(r);
        if (p[2] != '\\' && p[2] != '/') *q++ = '/';
        for (p += 2; *p; p++) *q++ = *p == '\\' ? '/' : tolower((unsigned char)*p);
        *q = 0;
        return r;
    }
    return strdup(p);
}

/* The whole file as a string, or NULL when it can't be read. */
static char *load(const char *path)
{
    FILE *f = fopen(path, "rb");
    if (f == NULL) return NULL;
    fseek(f, 0, SEEK_END);
    long n = ftell(f);
    fseek(f, 0, SEEK_SET);
    char *s = malloc(n + 1);
    n = (long)fread(s, 1, n, f);
    s[n] = 0;
    fclose(f);
    return s;
}

static int blank(char c) { return c == ' ' || c == '\t'; }

/* Whether s..e, without its surrounding blanks, is name (case-insensitive). */
static int same(const char *s, const char *e, const char *name)
{
    while (s < e && blank(*s)) s++;
    while (e > s && blank(e[-1])) e--;
    return (size_t)(e - s) == strlen(name) && strncasecmp(s, name, e - s) == 0;
}

/* Where a section and a key stand in the text. */
struct place {
    const char *sec;      /* the section's header line, NULL when the section is missing */
    const char *secend;   /* after the section's last non-blank line */
    const char *line;     /* the key's line, NULL when the key is missing */
    const char *lineend;  /* after that line's end of line */
    const char *val;      /* its value, without surrounding blanks */
    const char *valend;
};

static void find(const char *text, const char *section, const char *key, struct place *w)
{
    const char *s = text;
    memset(w, 0, sizeof *w);
    while (*s) {
        const char *e = s + strcspn(s, "\r\n"), *next = e, *t = s;
        if (*next == '\r') next++;
        if (*next == '\n') next++;
        while (t < e && blank(*t)) t++;
        if (*t == '[') {
            if (w->sec) return;
            const char *close = memchr(t, ']', e - t);
            if (close && same(t + 1, close, section)) { w->sec = s; w->secend = next; }
        } else if (w->sec && t < e) {
            const char *eq = memchr(t, '=', e - t);
            w->secend = next;
            if (eq && !w->line && same(t, eq, key)) {
                w->line = s;
                w->lineend = next;
                for (w->val = eq + 1; w->val < e && blank(*w->val); w->val++) ;
                for (w->valend = e; w->valend > w->val && blank(w->valend[-1]); w->valend--) ;
            }
        }
        s = next;
    }
}

/* Copies the value of key in section into buf (at most size-1 bytes, whole characters), or the
   default when the file, section or key is missing; returns the characters copied. */
int GetPrivateProfileString(const char *section, const char *key, const char *def,
                            char *buf, int size, const char *file)
{
    const char *v = def ? def : "", *ve = v + strlen(v);
    char *text = NULL;
    struct place w;
    int n, chars = 0;
    if (buf == NULL || size <= 0) return 0;
    if (section && key && file) {
        char *path = map_path(file);
        text = load(path);
        free(path);
    }
    if (text) find(text, section, key, &w);
    if (text && w.line) {
        v = w.val;
        ve = w.valend;
    } else {
        while (ve > v && ve[-1] == ' ') ve--;
    }
    n = (int)(ve - v);
    if (n > size - 1) {
        n = size - 1;
        while (n > 0 && (v[n] & 0xC0) == 0x80) n--;
    }
    memcpy(buf, v, n);
    buf[n] = 0;
    free(text);
    /* The caller counts UTF-16 characters: a 4-byte sequence is two of them. */
    for (int i = 0; i < n; i++)
        if ((buf[i] & 0xC0) != 0x80) chars += ((unsigned char)buf[i] >= 0xF0) ? 2 : 1;
    return chars;
}

static void make_parents(const char *path)
{
    char *d = strdup(path);
    for (char *p = d + 1; *p; p++)
        if (*p == '/') { *p = 0; mkdir(d, 0777); *p = '/'; }
    free(d);
}

/* Sets key in section to value, creating the file, section or key as needed (a missing
   section goes at the end, a missing key after its section's last line). Returns 1, or 0 when
   the file can't be written. */
int WritePrivateProfileString(const char *section, const char *key, const char *value,
                              const char *file)
{
    char *path, *text;
    const char *at, *after, *nl = "";
    struct place w;
    FILE *f;
    if (section == NULL || key == NULL || value == NULL || file == NULL) return 0;
    path = map_path(file);
    text = load(path);
    if (text == NULL) text = strdup("");
    find(text, section, key, &w);
    at = w.line ? w.line : w.sec ? w.secend : text + strlen(text);
    after = w.line ? w.lineend : at;
    if (at > text && at[-1] != '\n') nl = "\r\n";
    make_parents(path);
    f = fopen(path, "wb");
    free(path);
    if (f == NULL) { free(text); return 0; }
    fwrite(text, 1, at - text, f);
    fputs(nl, f);
    if (!w.sec) fprintf(f, "[%s]\r\n", section);
    fprintf(f, "%s=%s\r\n", key, value);
    fputs(after, f);
    int ok = fclose(f) == 0;
    free(text);
    return ok;
}

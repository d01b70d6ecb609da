/* STAND-IN for the two INI-file functions of the Windows KERNEL32.DLL that Module_ALL declares:
 * GetPrivateProfileString and WritePrivateProfileString. Mono maps KERNEL32.DLL to this library
 * (libkernel32.so, by the <dllmap> of stubs/native/App.config) and hands the strings over as UTF-8,
 * which is also the encoding of the INI files. Windows paths ("\") are taken as "/" paths.
 *
 * GetPrivateProfileString copies the value of [section] key= (names compared without regard to
 * ASCII case, blanks around key and value dropped, one pair of surrounding quotes dropped) or, when
 * the file, section or key is missing, the default. nSize counts the terminator: at most nSize-1
 * bytes are copied (cut at a character boundary). It returns the number of characters copied.
 * WritePrivateProfileString replaces the key's value, or adds the key at the end of its section, or
 * the section at the end of the file (made when missing), and keeps every other line. It returns 1
 * on success and 0 on failure. */

#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

/* fopen with the Windows path's "\" taken as "/" */
static FILE *open_file(const char *name, const char *mode)
{
    char *path = strdup(name), *p;
    FILE *f;

    for (p = path; *p; p++)
        if (*p == '\\')
            *p = '/';
    f = fopen(path, mode);
    free(path);
    return f;
}

/* the file's bytes, NUL-terminated; NULL when it cannot be read */
static char *read_file(const char *name, size_t *len)
{
    FILE *f = open_file(name, "rb");
    char *buf = NULL;
    long n;

    if (!f)
        return NULL;
    if (fseek(f, 0, SEEK_END) == 0 && (n = ftell(f)) >= 0 && fseek(f, 0, SEEK_SET) == 0) {
        buf = malloc((size_t)n + 1);
        if (buf && fread(buf, 1, (size_t)n, f) == (size_t)n) {
            buf[n] = 0;
            *len = (size_t)n;
        } else {
            free(buf);
            buf = NULL;
        }
    }
    fclose(f);
    return buf;
}

/* [*start, *end) without the blanks at both ends */
static void trim(const char **start, const char **end)
{
    while (*start < *end && (**start == ' ' || **start == '\t'))
        (*start)++;
    while (*end > *start && ((*end)[-1] == ' ' || (*end)[-1] == '\t' || (*end)[-1] == '\r'))
        (*end)--;
}

static int same_name(const char *a, const char *a_end, const char *name)
{
    const char *b = name, *b_end = name + strlen(name);
    trim(&b, &b_end);
    return (size_t)(a_end - a) == (size_t)(b_end - b) && strncasecmp(a, b, (size_t)(a_end - a)) == 0;
}

/* One line of the file: its text [start, end) without the line break, and where the next begins. */
struct line {
    const char *start, *end, *next;
};

static int next_line(const char *text, const char *limit, struct line *l)
{
    const char *nl;
    if (text >= limit)
        return 0;
    nl = memchr(text, '\n', (size_t)(limit - text));
    l->start = text;
    l->end = nl ? nl : limit;
    l->next = nl ? nl + 1 : limit;
    return 1;
}

/* If the line is "[name]", the name's bounds in *s and *e. */
static int section_header(const struct line *l, const char **s, const char **e)
{
    const char *a = l->start, *b = l->end, *close;
    trim(&a, &b);
    if (a >= b || *a != '[')
        return 0;
    close = memchr(a, ']', (size_t)(b - a));
    if (!close)
        return 0;
    *s = a + 1;
    *e = close;
    trim(s, e);
    return 1;
}

/* If the line is "key=value" for this key, the value's bounds in *s and *e. */
static int key_line(const struct line *l, const char *key, const char **s, const char **e)
{
    const char *a = l->start, *b = l->end, *eq;
    trim(&a, &b);
    if (a >= b || *a == ';')
        return 0;
    eq = memchr(a, '=', (size_t)(b - a));
    if (!eq)
        return 0;
    {
        const char *ks = a, *ke = eq;
        trim(&ks, &ke);
        if (!same_name(ks, ke, key))
            return 0;
    }
    *s = eq + 1;
    *e = b;
    trim(s, e);
    return 1;
}

/* The section's lines: *first is its first line after the header, *limit where the next section
 * begins. 0 when there is no such section. */
static int find_section(const char *text, size_t len, const char *section, const char **first,
                        const char **limit)
{
    const char *p = text, *end = text + len, *header = NULL, *s, *e;
    struct line l;
    if (len >= 3 && memcmp(text, "\xEF\xBB\xBF", 3) == 0) /* a UTF-8 byte order mark stays */
        p += 3;
    while (next_line(p, end, &l)) {
        if (section_header(&l, &s, &e)) {
            if (header) {
                *limit = l.start;
                return 1;
            }
            if (same_name(s, e, section)) {
                header = l.start;
                *first = l.next;
            }
        }
        p = l.next;
    }
    *limit = end;
    return header != NULL;
}

static unsigned int copy_out(const char *s, const char *e, char *out, unsigned int size)
{
    size_t n = (size_t)(e - s);
    unsigned int chars = 0, i;
    if (n > size - 1) {
        n = size - 1;
        while (n > 0 && ((unsigned char)s[n] & 0xC0) == 0x80) /* no half characters */
            n--;
    }
    memcpy(out, s, n);
    out[n] = 0;
    for (i = 0; i < n; i++)
        if (((unsigned char)out[i] & 0xC0) != 0x80)
            chars++;
    return chars;
}

unsigned int GetPrivateProfileString(const char *section, const char *key, const char *deflt,
                                     char *out, unsigned int size, const char *file)
{
    size_t len = 0;
    char *text;
    const char *p, *limit, *s, *e;
    struct line l;
    unsigned int n;

    if (!out || size == 0)
        return 0;
    text = (section && key && file) ? read_file(file, &len) : NULL;
    if (text && find_section(text, len, section, &p, &limit)) {
        while (next_line(p, limit, &l)) {
            if (key_line(&l, key, &s, &e)) {
                if (e - s >= 2 && (*s == '"' || *s == '\'') && e[-1] == *s) {
                    s++;
                    e--;
                }
                n = copy_out(s, e, out, size);
                free(text);
                return n;
            }
            p = l.next;
        }
    }
    free(text);
    if (!deflt)
        deflt = "";
    s = deflt;
    e = deflt + strlen(deflt);
    while (e > s && e[-1] == ' ')
        e--;
    return copy_out(s, e, out, size);
}

static int write_parts(const char *file, const char *a, size_t an, const char *b, size_t bn,
                       const char *c, size_t cn)
{
    FILE *f = open_file(file, "wb");
    int ok;
    if (!f)
        return 0;
    ok = fwrite(a, 1, an, f) == an && fwrite(b, 1, bn, f) == bn && fwrite(c, 1, cn, f) == cn;
    return fclose(f) == 0 && ok;
}

int WritePrivateProfileString(const char *section, const char *key, const char *value,
                              const char *file)
{
    size_t len = 0, n;
    char *text, *add;
    const char *eol, *p, *limit, *insert, *s, *e;
    struct line l;
    int ok;

    if (!section || !key || !value || !file)
        return 0;
    text = read_file(file, &len);
    if (!text) {
        text = strdup("");
        len = 0;
    }
    eol = (len == 0 || strstr(text, "\r\n")) ? "\r\n" : "\n";
    n = strlen(section) + strlen(key) + strlen(value) + 16;
    add = malloc(n);

    if (find_section(text, len, section, &p, &limit)) {
        insert = p;
        while (next_line(p, limit, &l)) {
            if (key_line(&l, key, &s, &e)) { /* replace this line, keeping its line break */
                const char *rest = (l.end > l.start && l.end[-1] == '\r') ? l.end - 1 : l.end;
                snprintf(add, n, "%s=%s", key, value);
                ok = write_parts(file, text, (size_t)(l.start - text), add, strlen(add), rest,
                                 len - (size_t)(rest - text));
                free(add);
                free(text);
                return ok;
            }
            s = l.start;
            e = l.end;
            trim(&s, &e);
            if (e > s) /* after the section's last line that is not blank */
                insert = l.next;
            p = l.next;
        }
        if (insert > text && insert[-1] != '\n') { /* the file ends without a line break */
            snprintf(add, n, "%s%s=%s%s", eol, key, value, eol);
        } else {
            snprintf(add, n, "%s=%s%s", key, value, eol);
        }
        ok = write_parts(file, text, (size_t)(insert - text), add, strlen(add), insert,
                         len - (size_t)(insert - text));
    } else {
        snprintf(add, n, "%s[%s]%s%s=%s%s", (len > 0 && text[len - 1] != '\n') ? eol : "",
                 section, eol, key, value, eol);
        ok = write_parts(file, text, len, add, strlen(add), "", 0);
    }
    free(add);
    free(text);
    return ok;
}

/* Stand-in for the Windows DLL kernel32, which this machine does not have. It exports the two INI
 * calls that StadiumServer declares, Lesen (GetPrivateProfileString) and Schreiben
 * (WritePrivateProfileString), doing the real work on "[section]" and "key=value" lines; names
 * match without regard to case. Mono hands the ANSI strings over as UTF-8 and the StringBuilder
 * as a char buffer of Size. Built with gcc into libkernel32.so beside StadiumServer.exe. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

/* The whole file as a string, or NULL when it cannot be read. */
static char *slurp(const char *file)
{
    FILE *f = fopen(file, "rb");
    if (!f)
        return NULL;
    fseek(f, 0, SEEK_END);
    long n = ftell(f);
    rewind(f);
    char *s = malloc(n + 1);
    s[fread(s, 1, n, f)] = 0;
    fclose(f);
    return s;
}

/* Whether p..end, blanks around it aside, is name. */
static int is_name(const char *p, const char *end, const char *name)
{
    while (p < end && isblank((unsigned char)*p))
        p++;
    while (end > p && isblank((unsigned char)end[-1]))
        end--;
    return (size_t)(end - p) == strlen(name) && strncasecmp(p, name, end - p) == 0;
}

/* Finds key in section: returns 1 with *val..*val_end its value (the rest of the line after "="),
 * else 0 with *sec_end just past the section's last line, or NULL when there is no such section. */
static int find(const char *s, const char *section, const char *key,
                const char **sec_end, const char **val, const char **val_end)
{
    int in = 0;
    *sec_end = NULL;
    for (const char *p = s; *p;) {
        const char *e = p + strcspn(p, "\r\n"), *next = e, *b = p + strspn(p, " \t");
        const char *eq = memchr(p, '=', e - p);
        if (*next == '\r')
            next++;
        if (*next == '\n')
            next++;
        if (*b == '[') {
            const char *close = memchr(b, ']', e - b);
            in = close && is_name(b + 1, close, section);
        } else if (in && eq && is_name(p, eq, key)) {
            *val = eq + 1;
            *val_end = e;
            return 1;
        }
        if (in)
            *sec_end = next;
        p = next;
    }
    return 0;
}

int GetPrivateProfileString(const char *section, const char *key, const char *def,
                            char *result, int size, const char *file)
{
    char *s = slurp(file);
    const char *sec_end, *v = def, *ve = def + strlen(def);
    if (s && find(s, section, key, &sec_end, &v, &ve)) {
        while (v < ve && isblank((unsigned char)*v))
            v++;
        while (ve > v && isblank((unsigned char)ve[-1]))
            ve--;
    }
    int n = ve - v < size - 1 ? (int)(ve - v) : size - 1;
    memcpy(result, v, n);
    result[n] = 0;
    free(s);
    return n;
}

int WritePrivateProfileString(const char *section, const char *key, const char *value,
                              const char *file)
{
    char *s = slurp(file);
    if (!s)
        s = calloc(1, 1);
    const char *sec_end, *v, *ve;
    int found = find(s, section, key, &sec_end, &v, &ve);
    FILE *f = fopen(file, "wb");
    if (f && found)
        fprintf(f, "%.*s%s%s", (int)(v - s), s, value, ve);
    else if (f && sec_end)
        fprintf(f, "%.*s%s%s=%s\n%s", (int)(sec_end - s), s, sec_end[-1] == '\n' ? "" : "\n",
                key, value, sec_end);
    else if (f)
        fprintf(f, "%s%s[%s]\n%s=%s\n", s, *s && s[strlen(s) - 1] != '\n' ? "\n" : "", section,
                key, value);
    free(s);
    return f && fclose(f) == 0;
}

/* Stand-in for the three kernel32 functions that KuaiYiCha declares, which Linux does not have:
   GetPrivateProfileStringA and WritePrivateProfileStringA read and write Config.ini, and
   SetProcessWorkingSetSize trims memory. Built into libkernel32.so beside KuaiYiCha.exe. */
#include <ctype.h>
#include <malloc.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

/* Where key stands in section: its line, the value and where the section's last line ends. */
struct hit {
    char *line, *line_end, *value, *section_end;
    size_t value_length;
};

/* Copies file to path with its backslashes turned into slashes; MONO_IOMAP stops at native code. */
static char *unix_path(const char *file, char *path, size_t size)
{
    snprintf(path, size, "%s", file);
    for (char *c = path; *c; c++)
        if (*c == '\\')
            *c = '/';
    return path;
}

/* Mono copies each string of a Declare back into the caller's variable when the call returns,
   decoding as many bytes as the string had characters, and a UTF-8 sequence cut there throws.
   The callers take these copies back only into GetINI's and SaveINI's own ByVal parameters, so
   the stand-in leaves only ASCII in them once it has used them. */
static void ascii_for_mono(char *s)
{
    for (; *s; s++)
        if (*s & 0x80)
            *s = '?';
}

/* The whole file as a string, empty where it is missing. */
static char *load(const char *path)
{
    FILE *f = fopen(path, "rb");
    long n = 0;
    char *text;
    if (f && fseek(f, 0, SEEK_END) == 0)
        n = ftell(f);
    text = calloc(1, n > 0 ? n + 1 : 1);
    if (f) {
        rewind(f);
        n = fread(text, 1, n > 0 ? n : 0, f);
        text[n] = 0;
        fclose(f);
    }
    return text;
}

/* Finds section and key in text, both matched whatever their case. */
static void find(char *text, const char *section, const char *key, struct hit *h)
{
    int in_section = 0;
    memset(h, 0, sizeof *h);
    for (char *p = text; *p;) {
        char *e = strchr(p, '\n'), *s = p, *t;
        if (!e)
            e = p + strlen(p);
        t = e;
        while (s < t && isspace((unsigned char)*s))
            s++;
        while (t > s && isspace((unsigned char)t[-1]))
            t--;
        if (*s == '[') {
            char *c = memchr(s, ']', t - s);
            in_section = c && (size_t)(c - s - 1) == strlen(section) && !strncasecmp(s + 1, section, c - s - 1);
            if (in_section && !h->section_end)
                h->section_end = e;
            else
                in_section = 0;
        } else if (in_section && s < t) {
            char *q = memchr(s, '=', t - s), *k = q;
            h->section_end = e;
            while (k && k > s && isspace((unsigned char)k[-1]))
                k--;
            if (k && !h->line && (size_t)(k - s) == strlen(key) && !strncasecmp(s, key, k - s)) {
                h->line = p;
                h->line_end = e;
                for (h->value = q + 1; h->value < t && isspace((unsigned char)*h->value); h->value++)
                    ;
                h->value_length = t - h->value;
            }
        }
        p = *e ? e + 1 : e;
    }
}

int GetPrivateProfileStringA(char *section, char *key, char *fallback, char *buffer, int size, char *file)
{
    char path[4096];
    char *text = load(unix_path(file, path, sizeof path));
    struct hit h;
    const char *value = fallback;
    size_t n = strlen(fallback);
    find(text, section, key, &h);
    if (h.line) {
        value = h.value;
        n = h.value_length;
    }
    if (n > (size_t)size - 1)
        n = size - 1;
    memcpy(buffer, value, n);
    buffer[n] = 0;
    free(text);
    ascii_for_mono(section);
    ascii_for_mono(key);
    ascii_for_mono(fallback);
    ascii_for_mono(file);
    return (int)n;
}

int WritePrivateProfileStringA(char *section, char *key, char *value, char *file)
{
    char path[4096];
    char *text = load(unix_path(file, path, sizeof path));
    struct hit h;
    FILE *f = fopen(path, "wb");
    int ok = 0;
    find(text, section, key, &h);
    if (f) {
        if (h.line) {
            fwrite(text, 1, h.line - text, f);
            fprintf(f, "%s=%s%s", key, value, h.line_end);
        } else if (h.section_end) {
            size_t n = h.section_end - text;
            fwrite(text, 1, n, f);
            fprintf(f, "\n%s=%s%s", key, value, text + n);
        } else {
            size_t n = strlen(text);
            fprintf(f, "%s%s[%s]\n%s=%s\n", text, n && text[n - 1] != '\n' ? "\n" : "", section, key, value);
        }
        ok = fclose(f) == 0;
    }
    free(text);
    ascii_for_mono(section);
    ascii_for_mono(key);
    ascii_for_mono(value);
    ascii_for_mono(file);
    return ok;
}

int SetProcessWorkingSetSize(void *process, int minimum, int maximum)
{
    (void)process;
    (void)minimum;
    (void)maximum;
    malloc_trim(0);
    return 1;
}

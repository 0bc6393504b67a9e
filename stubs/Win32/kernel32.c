/* Stand-in for the Windows kernel32 private-profile functions (ini files), for Mono on Linux.
 * GetPrivateProfileSectionA and WritePrivateProfileStringA with their Windows meaning on real
 * ini files; backslashes in paths are taken as '/' and the file name is matched without case
 * when the exact name is missing. Lines are written with CR LF, as Windows writes them. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <dirent.h>
#include <libgen.h>
#include "win32path.h"

static char *read_all(const char *path, long *len)
{
    FILE *f = fopen(path, "rb");
    char *buf;
    if (!f) return NULL;
    fseek(f, 0, SEEK_END);
    *len = ftell(f);
    fseek(f, 0, SEEK_SET);
    buf = malloc(*len + 1);
    *len = (long)fread(buf, 1, *len, f);
    buf[*len] = 0;
    fclose(f);
    return buf;
}

/* Next line of buf from *pos, without its CR LF; returns NULL at the end. */
static char *next_line(char *buf, long len, long *pos)
{
    char *s;
    if (*pos >= len) return NULL;
    s = buf + *pos;
    while (*pos < len && buf[*pos] != '\n') (*pos)++;
    if (*pos < len) buf[(*pos)++] = 0;
    if (strlen(s) && s[strlen(s) - 1] == '\r') s[strlen(s) - 1] = 0;
    return s;
}

static char *trim(char *s)
{
    char *e;
    while (*s == ' ' || *s == '\t') s++;
    e = s + strlen(s);
    while (e > s && (e[-1] == ' ' || e[-1] == '\t')) *--e = 0;
    return s;
}

/* Section name of a "[name]" line, or NULL. */
static char *section_of(char *line)
{
    char *s = trim(line), *e;
    if (*s != '[' || !(e = strchr(s, ']'))) return NULL;
    *e = 0;
    return trim(s + 1);
}

unsigned int GetPrivateProfileSectionA(const char *app, char *ret, unsigned int size, const char *file)
{
    char path[4096], *buf, *line, *sec;
    long len, pos = 0;
    unsigned int n = 0;
    int in = 0;
    if (size < 2) return 0;
    ret[0] = ret[1] = 0;
    win32_path(file, path, sizeof path);
    if (!(buf = read_all(path, &len))) return 0;
    while ((line = next_line(buf, len, &pos))) {
        char copy[4096];
        snprintf(copy, sizeof copy, "%s", line);
        if ((sec = section_of(copy))) { in = strcasecmp(sec, app) == 0; continue; }
        line = trim(line);
        if (!in || !*line || *line == ';') continue;
        if (n + strlen(line) + 2 > size) { /* truncated: Windows returns size - 2 */
            size_t k = size - 2 - n;
            memcpy(ret + n, line, k);
            ret[size - 2] = ret[size - 1] = 0;
            free(buf);
            return size - 2;
        }
        strcpy(ret + n, line);
        n += strlen(line) + 1;
    }
    ret[n] = 0;
    if (n == 0) ret[1] = 0;
    free(buf);
    return n;
}

/* key NULL removes the section; value NULL removes the key. */
int WritePrivateProfileStringA(const char *app, const char *key, const char *value, const char *file)
{
    char path[4096], *buf, *line, *sec;
    long len = 0, pos = 0;
    int in = 0, seen = 0, done = 0;
    FILE *out;
    if (!app) return 0;
    win32_path(file, path, sizeof path);
    buf = read_all(path, &len);
    if (!buf) { buf = calloc(1, 1); len = 0; }
    if (!(out = fopen(path, "wb"))) { free(buf); return 0; }
    while ((line = next_line(buf, len, &pos))) {
        char copy[4096];
        snprintf(copy, sizeof copy, "%s", line);
        if ((sec = section_of(copy))) {
            if (in && !done && key && value) { fprintf(out, "%s=%s\r\n", key, value); done = 1; }
            in = strcasecmp(sec, app) == 0;
            seen |= in;
            if (in && !key) continue;
        } else if (in) {
            char *eq = strchr(line, '=');
            if (!key) continue;
            if (eq) {
                char name[4096];
                snprintf(name, sizeof name, "%.*s", (int)(eq - line), line);
                if (strcasecmp(trim(name), key) == 0) {
                    if (value && !done) fprintf(out, "%s=%s\r\n", key, value);
                    done = 1;
                    continue;
                }
            }
        }
        fprintf(out, "%s\r\n", line);
    }
    if (key && value && !done) {
        if (!seen) fprintf(out, "[%s]\r\n", app);
        fprintf(out, "%s=%s\r\n", key, value);
    }
    fclose(out);
    free(buf);
    return 1;
}

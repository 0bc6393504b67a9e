/* Stand-in helper for the Windows DLL stand-ins: turns a Windows path into a Linux one.
 * Backslashes become '/'; when a part of the path does not exist as written, a directory
 * entry that matches it without case is used, as on Windows. */
#include <stdio.h>
#include <string.h>
#include <strings.h>
#include <dirent.h>
#include <sys/stat.h>

static void win32_path(const char *in, char *out, size_t size)
{
    char tmp[4096], *part, *save;
    struct stat st;
    size_t i;
    snprintf(tmp, sizeof tmp, "%s", in ? in : "");
    for (i = 0; tmp[i]; i++) if (tmp[i] == '\\') tmp[i] = '/';
    out[0] = 0;
    if (tmp[0] == '/') snprintf(out, size, "/");
    for (part = strtok_r(tmp, "/", &save); part; part = strtok_r(NULL, "/", &save)) {
        char next[4096];
        snprintf(next, sizeof next, "%s%s%s", out, (*out && out[strlen(out) - 1] != '/') ? "/" : "", part);
        if (stat(next, &st) != 0) {
            DIR *d = opendir(*out ? out : ".");
            struct dirent *e;
            while (d && (e = readdir(d)))
                if (strcasecmp(e->d_name, part) == 0) {
                    snprintf(next, sizeof next, "%s%s%s", out, (*out && out[strlen(out) - 1] != '/') ? "/" : "", e->d_name);
                    break;
                }
            if (d) closedir(d);
        }
        snprintf(out, size, "%s", next);
    }
}

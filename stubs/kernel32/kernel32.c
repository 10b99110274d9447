/* Stand-in for Windows' kernel32, which is not to be had here: GetPrivateProfileStringW, the one
 * function that ReadINI declares, reading the INI file for real. Mono hands the Declare's strings
 * over as UTF-8 char* and reads the buffer back the same way, so sizes count characters. */
#include <stdio.h>
#include <string.h>
#include <strings.h>
#include <ctype.h>

static char *trim(char *s)
{
    char *end = s + strlen(s);
    while (isspace((unsigned char)*s)) s++;
    while (end > s && isspace((unsigned char)end[-1])) *--end = '\0';
    return s;
}

/* Copies src into dst, at most size - 1 characters; returns the characters copied. */
static int copy(char *dst, const char *src, int size)
{
    int chars = 0, i = 0;
    if (size <= 0) return 0;
    while (src[i] && chars < size - 1) {
        int len = 1;
        while ((src[i + len] & 0xC0) == 0x80) len++;
        if (i + len > size - 1) break;  /* no more bytes than the buffer holds */
        memcpy(dst + i, src + i, len);
        i += len;
        chars++;
    }
    dst[i] = '\0';
    return chars;
}

int GetPrivateProfileStringW(const char *section, const char *key, const char *def,
                             char *buffer, int size, const char *file)
{
    char line[4096];
    int in_section = 0;
    FILE *f = fopen(file, "r");
    if (f) {
        while (fgets(line, sizeof line, f)) {
            char *s = trim(line), *eq;
            if (*s == '[') {
                char *close = strchr(s, ']');
                if (close) *close = '\0';
                in_section = strcasecmp(trim(s + 1), section) == 0;
            } else if (in_section && (eq = strchr(s, '='))) {
                *eq = '\0';
                if (strcasecmp(trim(s), key) == 0) {
                    fclose(f);
                    return copy(buffer, trim(eq + 1), size);
                }
            }
        }
        fclose(f);
    }
    return copy(buffer, def ? def : "", size);
}

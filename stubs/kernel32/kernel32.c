/*
 * Stand-in for the Windows DLL kernel32, which Mono looks for as libkernel32.so beside the
 * assembly that declares the call. Only the three functions that zebra_net calls:
 * GetComputerNameA, GetPrivateProfileStringA and WritePrivateProfileStringA.
 * INI file names arrive in Windows form; a backslash is taken as a path separator.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <unistd.h>

/* Copies at most size - 1 bytes and the terminator, cutting a longer text at the last whole
 * UTF-8 character; returns the count copied. */
static int copy_out(char *buf, int size, const char *text, size_t len)
{
    if (size <= 0)
        return 0;
    if (len > (size_t)size - 1) {
        len = (size_t)size - 1;
        while (len > 0 && ((unsigned char)text[len] & 0xC0) == 0x80)
            len--;
    }
    memcpy(buf, text, len);
    buf[len] = '\0';
    return (int)len;
}

int GetComputerNameA(char *buffer, int *size)
{
    char name[256];
    size_t len;

    if (gethostname(name, sizeof name) != 0)
        return 0;
    name[sizeof name - 1] = '\0';
    len = strlen(name);
    if (len + 1 > (size_t)*size) {
        *size = (int)len + 1;
        return 0;
    }
    memcpy(buffer, name, len + 1);
    *size = (int)len;
    return 1;
}

static char *unix_path(const char *name)
{
    char *path = strdup(name), *p;

    for (p = path; *p; p++)
        if (*p == '\\')
            *p = '/';
    return path;
}

/* Strips spaces, tabs and line ends at both sides, in place. */
static char *trim(char *s)
{
    char *end;

    while (*s == ' ' || *s == '\t')
        s++;
    end = s + strlen(s);
    while (end > s && (end[-1] == ' ' || end[-1] == '\t' || end[-1] == '\r' || end[-1] == '\n'))
        *--end = '\0';
    return s;
}

/* The section named by a "[name]" line, or NULL for any other line. */
static char *section_of(char *line)
{
    char *s = trim(line), *close;

    if (*s != '[' || (close = strchr(s, ']')) == NULL)
        return NULL;
    *close = '\0';
    return trim(s + 1);
}

/* Splits "key=value" into its trimmed parts; 0 for a line without '=' or a comment. */
static int split_key(char *line, char **key, char **value)
{
    char *s = trim(line), *eq = strchr(s, '=');

    if (*s == ';' || eq == NULL)
        return 0;
    *eq = '\0';
    *key = trim(s);
    *value = trim(eq + 1);
    return 1;
}

int GetPrivateProfileStringA(const char *app, const char *key, const char *def,
                             char *buf, int size, const char *file)
{
    char line[4096], *sect, *k, *v;
    char *path = unix_path(file);
    FILE *f = fopen(path, "r");
    int inside = 0;

    free(path);
    if (def == NULL)
        def = "";
    if (f != NULL) {
        while (fgets(line, sizeof line, f) != NULL) {
            if ((sect = section_of(line)) != NULL) {
                inside = strcasecmp(sect, app) == 0;
            } else if (inside && split_key(line, &k, &v) && strcasecmp(k, key) == 0) {
                fclose(f);
                return copy_out(buf, size, v, strlen(v));
            }
        }
        fclose(f);
    }
    return copy_out(buf, size, def, strlen(def));
}

/* Rewrites the file with key=value in section app: replaced where the key stands, added at the
 * end of the section, or in a new section at the end of the file. A NULL value removes the key. */
int WritePrivateProfileStringA(const char *app, const char *key, const char *value, const char *file)
{
    char line[4096], work[4096], *sect, *k, *v;
    char *path = unix_path(file);
    FILE *in = fopen(path, "r");
    char *out = NULL;
    size_t out_len = 0;
    FILE *mem = open_memstream(&out, &out_len);
    int inside = 0, done = 0, ok;

    while (in != NULL && fgets(line, sizeof line, in) != NULL) {
        strcpy(work, line);
        if ((sect = section_of(work)) != NULL) {
            if (inside && !done && value != NULL) {
                fprintf(mem, "%s=%s\r\n", key, value);
                done = 1;
            }
            inside = strcasecmp(sect, app) == 0;
        } else if (inside && !done && split_key(work, &k, &v) && strcasecmp(k, key) == 0) {
            if (value != NULL)
                fprintf(mem, "%s=%s\r\n", k, value);
            done = 1;
            continue;
        }
        fputs(line, mem);
        if (strchr(line, '\n') == NULL)
            fputs("\r\n", mem);
    }
    if (!done && value != NULL) {
        if (!inside)
            fprintf(mem, "[%s]\r\n", app);
        fprintf(mem, "%s=%s\r\n", key, value);
    }
    if (in != NULL)
        fclose(in);
    fclose(mem);

    in = fopen(path, "w");
    ok = in != NULL && fwrite(out, 1, out_len, in) == out_len;
    if (in != NULL && fclose(in) != 0)
        ok = 0;
    free(out);
    free(path);
    return ok;
}

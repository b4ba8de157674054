/*
 * Stand-in for the two calls of the Windows profile API (KERNEL32.DLL) that Form1 makes:
 * GetPrivateProfileInt and WritePrivateProfileString. Windows DLLs can't be had under Mono,
 * whose config maps kernel32 to __Internal, so this library, loaded with LD_PRELOAD, serves
 * both calls from inside the process. It does the real INI work on the file named, reading
 * '\' in the path as a separator, as Windows does. Strings arrive as UTF-8.
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

#define MAX_LINES 4096
#define LINE_SIZE 1024

static void unix_path(const char *in, char *out, size_t size)
{
    size_t i;
    for (i = 0; in[i] && i + 1 < size; i++)
        out[i] = in[i] == '\\' ? '/' : in[i];
    out[i] = '\0';
}

/* Trims the blanks around s in place and returns its start. */
static char *trim(char *s)
{
    char *end;
    while (isspace((unsigned char)*s))
        s++;
    end = s + strlen(s);
    while (end > s && isspace((unsigned char)end[-1]))
        *--end = '\0';
    return s;
}

/* Reads every line of the file; returns their count, or -1 when it can't be opened. */
static int read_lines(const char *path, char lines[][LINE_SIZE])
{
    int n = 0;
    FILE *f = fopen(path, "r");
    if (!f)
        return -1;
    while (n < MAX_LINES && fgets(lines[n], LINE_SIZE, f))
        lines[n][strcspn(lines[n], "\r\n")] = '\0', n++;
    fclose(f);
    return n;
}

/* If the line opens a section, copies its name to name and returns 1. */
static int section_name(const char *line, char *name)
{
    char copy[LINE_SIZE], *s, *end;
    strcpy(copy, line);
    s = trim(copy);
    if (*s != '[' || !(end = strchr(s, ']')))
        return 0;
    *end = '\0';
    strcpy(name, trim(s + 1));
    return 1;
}

/* If the line holds key=value for the key asked, returns the value's place in the line. */
static const char *key_value(const char *line, const char *key)
{
    char copy[LINE_SIZE], *eq;
    strcpy(copy, line);
    if (!(eq = strchr(copy, '=')))
        return NULL;
    *eq = '\0';
    if (strcasecmp(trim(copy), key) != 0)
        return NULL;
    return line + (eq - copy) + 1;
}

/* Finds the key in the section: returns its line, or -1; *section_end gets the line after
 * the section's last one, or -1 when the section is missing. */
static int find_key(char lines[][LINE_SIZE], int n, const char *app, const char *key, int *section_end)
{
    char name[LINE_SIZE];
    int i, inside = 0;
    *section_end = -1;
    for (i = 0; i < n; i++) {
        if (section_name(lines[i], name)) {
            inside = strcasecmp(name, app) == 0;
            if (inside)
                *section_end = i + 1;
        } else if (inside) {
            if (key_value(lines[i], key))
                return i;
            if (lines[i][strspn(lines[i], " \t")])
                *section_end = i + 1;
        }
    }
    return -1;
}

int GetPrivateProfileInt(const char *app, const char *key, int def, const char *file)
{
    static char lines[MAX_LINES][LINE_SIZE];
    char path[LINE_SIZE];
    const char *v;
    int n, line, end;
    unix_path(file, path, sizeof path);
    if ((n = read_lines(path, lines)) < 0 || (line = find_key(lines, n, app, key, &end)) < 0)
        return def;
    v = key_value(lines[line], key);
    v += strspn(v, " \t");
    return *v ? (int)strtol(v, NULL, 10) : def;
}

int WritePrivateProfileString(const char *app, const char *key, const char *string, const char *file)
{
    static char lines[MAX_LINES][LINE_SIZE];
    char path[LINE_SIZE];
    int n, i, line, end;
    FILE *f;
    unix_path(file, path, sizeof path);
    if ((n = read_lines(path, lines)) < 0)
        n = 0;
    if (n + 2 > MAX_LINES)
        return 0;
    line = find_key(lines, n, app, key, &end);
    if (line < 0 && end < 0) {
        snprintf(lines[n++], LINE_SIZE, "[%s]", app);
        end = n;
    }
    if (line < 0) {
        memmove(lines[end + 1], lines[end], (size_t)(n - end) * LINE_SIZE);
        n++;
        line = end;
    }
    snprintf(lines[line], LINE_SIZE, "%s=%s", key, string);
    if (!(f = fopen(path, "w")))
        return 0;
    for (i = 0; i < n; i++)
        fprintf(f, "%s\r\n", lines[i]);
    return fclose(f) == 0;
}

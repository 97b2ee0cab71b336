/*
 * Stand-in for Windows' kernel32 (libkernel32.so, which Mono loads for `Declare ... Lib "kernel32"`):
 * GetPrivateProfileStringW and WritePrivateProfileStringW, doing the INI file work that their
 * callers in src/ describe: reading a value, or the names of all sections or of a section's keys,
 * and writing a key's value (the program deletes nothing). Each call is reported in one line on
 * standard error.
 *
 * Mono hands every `ByVal ... As String` of a Declare over as a UTF-8 `char*`, in and back out, so
 * the text here is UTF-8 and nSize counts bytes. Section and key names match without regard to
 * case, and a backslash in the file name is a folder separator, as on Windows.
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

typedef struct { char **lines; int count; } IniFile;

static char *trim(char *s)
{
    char *end;
    while (isspace((unsigned char)*s)) s++;
    end = s + strlen(s);
    while (end > s && isspace((unsigned char)end[-1])) *--end = '\0';
    return s;
}

static char *windows_path(const char *path)
{
    char *copy = strdup(path), *p;
    for (p = copy; *p; p++) if (*p == '\\') *p = '/';
    return copy;
}

static void ini_load(const char *path, IniFile *ini)
{
    char buffer[4096];
    char *unix_path = windows_path(path);
    FILE *f = fopen(unix_path, "r");
    ini->lines = NULL;
    ini->count = 0;
    free(unix_path);
    if (!f) return;
    while (fgets(buffer, sizeof buffer, f)) {
        buffer[strcspn(buffer, "\r\n")] = '\0';
        ini->lines = realloc(ini->lines, (ini->count + 1) * sizeof(char *));
        ini->lines[ini->count++] = strdup(buffer);
    }
    fclose(f);
}

static int ini_save(const char *path, const IniFile *ini)
{
    char *unix_path = windows_path(path);
    FILE *f = fopen(unix_path, "w");
    int i;
    free(unix_path);
    if (!f) return 0;
    for (i = 0; i < ini->count; i++) fprintf(f, "%s\r\n", ini->lines[i]);
    fclose(f);
    return 1;
}

static void ini_free(IniFile *ini)
{
    int i;
    for (i = 0; i < ini->count; i++) free(ini->lines[i]);
    free(ini->lines);
}

/* The name of a "[section]" line, copied into name; 0 when the line is no section header. */
static int section_name(const char *line, char *name, size_t size)
{
    char copy[4096], *t, *close;
    snprintf(copy, sizeof copy, "%s", line);
    t = trim(copy);
    if (*t != '[' || !(close = strchr(t, ']'))) return 0;
    *close = '\0';
    snprintf(name, size, "%s", trim(t + 1));
    return 1;
}

/* Splits a "key=value" line into its trimmed key and value; 0 when the line holds no '='. */
static int key_value(const char *line, char *key, size_t key_size, char *value, size_t value_size)
{
    char copy[4096], *equals;
    snprintf(copy, sizeof copy, "%s", line);
    if (!(equals = strchr(copy, '='))) return 0;
    *equals = '\0';
    snprintf(key, key_size, "%s", trim(copy));
    snprintf(value, value_size, "%s", trim(equals + 1));
    return 1;
}

/* Index of the header line of the section, or -1; *end is set to the index after its last line. */
static int find_section(const IniFile *ini, const char *section, int *end)
{
    char name[4096];
    int i, start = -1;
    for (i = 0; i < ini->count; i++) {
        if (!section_name(ini->lines[i], name, sizeof name)) continue;
        if (start >= 0) break;
        if (strcasecmp(name, section) == 0) start = i;
    }
    *end = i;
    return start;
}

static int find_key(const IniFile *ini, int start, int end, const char *key)
{
    char name[4096], value[4096];
    int i;
    for (i = start + 1; i < end; i++)
        if (key_value(ini->lines[i], name, sizeof name, value, sizeof value) && strcasecmp(name, key) == 0)
            return i;
    return -1;
}

/* Copies a list of names, each ending in a null character, with one more null at the end. */
static int copy_names(char *out, int size, char **names, int count)
{
    int used = 0, i, length;
    if (size < 2) { if (size == 1) out[0] = '\0'; return 0; }
    for (i = 0; i < count; i++) {
        length = (int)strlen(names[i]);
        if (used + length + 1 > size - 1) {
            length = size - 2 - used;
            if (length > 0) memcpy(out + used, names[i], length);
            out[size - 2] = '\0';
            out[size - 1] = '\0';
            return size - 2;
        }
        memcpy(out + used, names[i], length + 1);
        used += length + 1;
    }
    out[used] = '\0';
    return used;
}

int GetPrivateProfileStringW(const char *section, const char *key, const char *fallback,
                             char *out, int size, const char *path)
{
    IniFile ini;
    char name[4096], value[4096], *names[1024];
    const char *found = NULL;
    int count = 0, start, end, i, length;

    ini_load(path, &ini);
    if (!section) {
        for (i = 0; i < ini.count && count < 1024; i++)
            if (section_name(ini.lines[i], name, sizeof name)) names[count++] = strdup(name);
    } else if ((start = find_section(&ini, section, &end)) >= 0 && !key) {
        for (i = start + 1; i < end && count < 1024; i++)
            if (key_value(ini.lines[i], name, sizeof name, value, sizeof value)) names[count++] = strdup(name);
    } else if (start >= 0 && (i = find_key(&ini, start, end, key)) >= 0) {
        key_value(ini.lines[i], name, sizeof name, value, sizeof value);
        found = value;
    }

    if (!section || !key) {
        length = copy_names(out, size, names, count);
        for (i = 0; i < count; i++) free(names[i]);
    } else {
        if (!found) found = fallback ? fallback : "";
        length = (int)strlen(found);
        if (size <= 0) length = 0;
        else {
            if (length > size - 1) length = size - 1;
            memcpy(out, found, length);
            out[length] = '\0';
        }
    }
    ini_free(&ini);
    fprintf(stderr, "kernel32: GetPrivateProfileStringW [%s] %s in %s -> %d bytes\n",
            section ? section : "(all sections)", key ? key : "(all keys)", path, length);
    return length;
}

int WritePrivateProfileStringW(const char *section, const char *key, const char *value, const char *path)
{
    IniFile ini;
    char line[8192];
    int start, end, at, ok;

    fprintf(stderr, "kernel32: WritePrivateProfileStringW [%s] %s=%s in %s\n", section, key, value, path);
    ini_load(path, &ini);
    start = find_section(&ini, section, &end);
    at = start >= 0 ? find_key(&ini, start, end, key) : -1;
    snprintf(line, sizeof line, "%s=%s", key, value);
    if (at >= 0) {
        free(ini.lines[at]);
        ini.lines[at] = strdup(line);
    } else {
        ini.lines = realloc(ini.lines, (ini.count + 2) * sizeof(char *));
        if (start < 0) {
            snprintf(line, sizeof line, "[%s]", section);
            ini.lines[ini.count++] = strdup(line);
            snprintf(line, sizeof line, "%s=%s", key, value);
            end = ini.count;
        }
        /* A new key goes after the section's last key line, before any blank lines. */
        while (end > 0 && end > start + 1 && *trim(ini.lines[end - 1]) == '\0') end--;
        memmove(ini.lines + end + 1, ini.lines + end, (ini.count - end) * sizeof(char *));
        ini.lines[end] = strdup(line);
        ini.count++;
    }
    ok = ini_save(path, &ini);
    ini_free(&ini);
    return ok;
}

/*
 * Stand-in for the two functions of the Windows profile API (kernel32.dll) that clsIniFile
 * declares: GetPrivateProfileStringA and WritePrivateProfileStringA. Windows DLLs are not to be
 * had here; this library does the same work on the INI file itself. The build compiles it into
 * libkernel32.so beside the program, and App.config maps kernel32.dll to it off Windows.
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

/* A Windows path with backslashes in this system's form. The caller frees it. */
static char *native_path(const char *path)
{
    char *copy = strdup(path), *p;
    for (p = copy; *p; p++)
        if (*p == '\\')
            *p = '/';
    return copy;
}

/* The whole file as text, or NULL when it cannot be read. The caller frees it. */
static char *read_file(const char *file)
{
    char *path = native_path(file), *text = NULL;
    FILE *f = fopen(path, "rb");
    long size;
    free(path);
    if (!f)
        return NULL;
    fseek(f, 0, SEEK_END);
    size = ftell(f);
    fseek(f, 0, SEEK_SET);
    text = malloc(size + 1);
    if (fread(text, 1, size, f) != (size_t)size)
        size = 0;
    text[size] = '\0';
    fclose(f);
    return text;
}

/* Splits text into lines in place, dropping the line ends; returns the count. */
static int split_lines(char *text, char ***lines)
{
    int count = 0, cap = 16;
    char *p = text;
    *lines = malloc(cap * sizeof(char *));
    while (*p) {
        char *end = strchr(p, '\n');
        if (count == cap)
            *lines = realloc(*lines, (cap *= 2) * sizeof(char *));
        (*lines)[count++] = p;
        if (!end)
            break;
        if (end > p && end[-1] == '\r')
            end[-1] = '\0';
        *end = '\0';
        p = end + 1;
    }
    return count;
}

/* The span of s without blanks at either end. */
static void trim(const char *s, const char **start, size_t *len)
{
    const char *end = s + strlen(s);
    while (*s == ' ' || *s == '\t')
        s++;
    while (end > s && (end[-1] == ' ' || end[-1] == '\t'))
        end--;
    *start = s;
    *len = end - s;
}

static int same_name(const char *s, size_t len, const char *name)
{
    return strlen(name) == len && strncasecmp(s, name, len) == 0;
}

/* Is the line the header of section? Sets *is_header for any section header. */
static int is_section(const char *line, const char *section, int *is_header)
{
    const char *s, *close = NULL, *name;
    size_t len, n;
    trim(line, &s, &len);
    *is_header = len > 0 && s[0] == '[' && (close = memchr(s, ']', len)) != NULL;
    if (!*is_header)
        return 0;
    name = s + 1;
    n = close - name;
    while (n > 0 && (*name == ' ' || *name == '\t'))
        name++, n--;
    while (n > 0 && (name[n - 1] == ' ' || name[n - 1] == '\t'))
        n--;
    return same_name(name, n, section);
}

/* Is the line key=value for key? Sets *value to the text after the first '='. */
static int is_key(const char *line, const char *key, const char **value)
{
    const char *s, *eq;
    size_t len;
    trim(line, &s, &len);
    if (len == 0 || s[0] == ';' || (eq = strchr(s, '=')) == NULL)
        return 0;
    *value = eq + 1;
    len = eq - s;
    while (len > 0 && (s[len - 1] == ' ' || s[len - 1] == '\t'))
        len--;
    return same_name(s, len, key);
}

/* Index of the key's line in the section, or -1; *section_at and *section_end bound the section
   (section_at is -1 when the section is missing, section_end is one past its last non-blank line). */
static int find_key(char **lines, int count, const char *section, const char *key,
                    int *section_at, int *section_end)
{
    int i, in_section = 0, header;
    *section_at = -1;
    *section_end = count;
    for (i = 0; i < count; i++) {
        int match = is_section(lines[i], section, &header);
        const char *value, *s;
        size_t len;
        if (header) {
            if (in_section)
                return -1;
            if (match && *section_at < 0) {
                in_section = 1;
                *section_at = i;
                *section_end = i + 1;
            }
            continue;
        }
        if (!in_section)
            continue;
        trim(lines[i], &s, &len);
        if (len > 0)
            *section_end = i + 1;
        if (is_key(lines[i], key, &value))
            return i;
    }
    return -1;
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                             char *buffer, int size, const char *file)
{
    char *text, **lines = NULL;
    const char *value = def ? def : "", *s;
    size_t len;
    int at, section_at, section_end, count = 0;
    if (buffer == NULL || size <= 0)
        return 0;
    text = (section && key && file) ? read_file(file) : NULL;
    if (text) {
        count = split_lines(text, &lines);
        at = find_key(lines, count, section, key, &section_at, &section_end);
        if (at >= 0)
            is_key(lines[at], key, &value);
    }
    trim(value, &s, &len);
    if (len >= 2 && (s[0] == '"' || s[0] == '\'') && s[len - 1] == s[0])
        s++, len -= 2;
    if (len > (size_t)size - 1)
        len = size - 1;
    memcpy(buffer, s, len);
    buffer[len] = '\0';
    free(lines);
    free(text);
    return (int)len;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                               const char *file)
{
    char *text, **lines = NULL, *path, *entry;
    int count = 0, at, section_at, section_end, i;
    FILE *f;
    if (section == NULL || key == NULL || value == NULL || file == NULL)
        return 1;
    text = read_file(file);
    if (!text)
        text = strdup("");
    count = split_lines(text, &lines);
    at = find_key(lines, count, section, key, &section_at, &section_end);
    entry = malloc(strlen(key) + strlen(value) + 2);
    sprintf(entry, "%s=%s", key, value);
    path = native_path(file);
    f = fopen(path, "wb");
    free(path);
    if (!f) {
        free(entry);
        free(lines);
        free(text);
        return 0;
    }
    for (i = 0; i < count; i++) {
        fprintf(f, "%s\r\n", i == at ? entry : lines[i]);
        if (at < 0 && section_at >= 0 && i == section_end - 1)
            fprintf(f, "%s\r\n", entry);
    }
    if (section_at < 0)
        fprintf(f, "[%s]\r\n%s\r\n", section, entry);
    fclose(f);
    free(entry);
    free(lines);
    free(text);
    return 1;
}

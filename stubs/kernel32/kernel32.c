/*
 * Stand-in for the two Windows kernel32 calls that MilaRel.IniLib's Read_Write_INI makes:
 * GetPrivateProfileStringW and WritePrivateProfileStringW, doing their work on a real .ini
 * file ("[section]" lines and "key=value" lines). Built as libkernel32.so, which Mono loads for
 * DllImport("kernel32"). Mono hands the strings over as UTF-8 char *, and counts the result in
 * characters as the managed string counts them.
 */
#include <stdio.h>
#include <string.h>
#include <strings.h>

#define MAX_LINES 4096
#define LINE_LEN 2048

static char lines[MAX_LINES][LINE_LEN];
static int count;

static void load(const char *file)
{
    FILE *f = fopen(file, "r");
    count = 0;
    if (!f)
        return;
    while (count < MAX_LINES && fgets(lines[count], LINE_LEN, f)) {
        lines[count][strcspn(lines[count], "\r\n")] = '\0';
        count++;
    }
    fclose(f);
}

static int save(const char *file)
{
    FILE *f = fopen(file, "w");
    if (!f)
        return 0;
    for (int i = 0; i < count; i++)
        fprintf(f, "%s\n", lines[i]);
    fclose(f);
    return 1;
}

/* Copies s without the blanks around it into out; returns out. */
static char *trim(const char *s, size_t n, char *out)
{
    while (n && (*s == ' ' || *s == '\t')) { s++; n--; }
    while (n && (s[n - 1] == ' ' || s[n - 1] == '\t')) n--;
    memcpy(out, s, n);
    out[n] = '\0';
    return out;
}

/* The section's name when line i is a "[section]" line, else NULL. */
static char *section_of(int i, char *out)
{
    char *open = lines[i] + strspn(lines[i], " \t"), *close = strchr(open, ']');
    if (*open != '[' || !close)
        return NULL;
    return trim(open + 1, close - open - 1, out);
}

/* The key's name when line i is a "key=value" line, else NULL. */
static char *key_of(int i, char *out)
{
    char *eq = strchr(lines[i], '=');
    if (!eq || lines[i][0] == ';')
        return NULL;
    return trim(lines[i], eq - lines[i], out);
}

/* Index of the section's header line, or -1; *end gets the index after its last line. */
static int find_section(const char *app, int *end)
{
    char name[LINE_LEN];
    int start = -1;
    for (int i = 0; i < count; i++) {
        if (!section_of(i, name))
            continue;
        if (start >= 0) {
            *end = i;
            return start;
        }
        if (strcasecmp(name, app) == 0)
            start = i;
    }
    *end = count;
    return start;
}

static int find_key(int start, int end, const char *key)
{
    char name[LINE_LEN];
    for (int i = start + 1; i < end; i++)
        if (key_of(i, name) && strcasecmp(name, key) == 0)
            return i;
    return -1;
}

static void remove_lines(int from, int n)
{
    memmove(lines[from], lines[from + n], (size_t)(count - from - n) * LINE_LEN);
    count -= n;
}

static void insert_line(int at, const char *text)
{
    if (count == MAX_LINES)
        return;
    memmove(lines[at + 1], lines[at], (size_t)(count - at) * LINE_LEN);
    snprintf(lines[at], LINE_LEN, "%s", text);
    count++;
}

/* Appends src to out at *pos, at most limit bytes in all and never half a character. */
static void append(char *out, size_t *pos, size_t limit, const char *src, size_t n)
{
    for (size_t i = 0; i < n; i++) {
        size_t len = 1;
        while (i + len < n && (src[i + len] & 0xC0) == 0x80)
            len++;
        if (*pos + len > limit)
            return;
        memcpy(out + *pos, src + i, len);
        *pos += len;
        i += len - 1;
    }
}

static int chars(const char *s, size_t n)
{
    int c = 0;
    for (size_t i = 0; i < n; i++)
        if ((s[i] & 0xC0) != 0x80)
            c++;
    return c;
}

int GetPrivateProfileStringW(const char *app, const char *key, const char *def,
                             char *ret, int size, const char *file)
{
    char name[LINE_LEN], value[LINE_LEN];
    size_t pos = 0, limit;
    int start, end, line;
    limit = (size_t)size - 1;
    load(file);
    start = app ? find_section(app, &end) : -1;
    if (!key) {
        /* every key name of the section, each ended by a NUL, and one more NUL at the end */
        limit = (size_t)size - 2;
        for (int i = start + 1; start >= 0 && i < end; i++) {
            if (!key_of(i, name))
                continue;
            append(ret, &pos, limit, name, strlen(name));
            if (pos == limit)
                break;
            ret[pos++] = '\0';
        }
        ret[pos] = '\0';
        ret[pos + 1] = '\0';
        return chars(ret, pos);
    }
    line = start >= 0 ? find_key(start, end, key) : -1;
    if (line >= 0)
        trim(strchr(lines[line], '=') + 1, strlen(strchr(lines[line], '=') + 1), value);
    else
        trim(def ? def : "", def ? strlen(def) : 0, value);
    append(ret, &pos, limit, value, strlen(value));
    ret[pos] = '\0';
    return chars(ret, pos);
}

int WritePrivateProfileStringW(const char *app, const char *key, const char *val, const char *file)
{
    char text[LINE_LEN];
    int start, end, line;
    if (!app)
        return 0;
    load(file);
    start = find_section(app, &end);
    if (!key) {
        if (start >= 0)
            remove_lines(start, end - start);
        return save(file);
    }
    line = start >= 0 ? find_key(start, end, key) : -1;
    if (!val) {
        if (line >= 0)
            remove_lines(line, 1);
        return save(file);
    }
    snprintf(text, LINE_LEN, "%s=%s", key, val);
    if (line >= 0) {
        snprintf(lines[line], LINE_LEN, "%s", text);
    } else if (start >= 0) {
        while (end > start + 1 && lines[end - 1][0] == '\0')
            end--;
        insert_line(end, text);
    } else {
        char header[LINE_LEN];
        snprintf(header, LINE_LEN, "[%s]", app);
        insert_line(count, header);
        insert_line(count, text);
    }
    return save(file);
}

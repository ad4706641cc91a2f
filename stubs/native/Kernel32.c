/* Stand-in for the Windows Kernel32.dll functions DorbeFen calls (GENERALI.VB:41-57): the private
   profile (INI file) API, the performance counter of Timers.vb and WinExec (frmTrace).
   Mono passes every ByVal String of these Declares as a UTF-8 char*, in the W form too, and copies
   the buffer back, so a value is written as UTF-8 followed by a NUL. */
#define _GNU_SOURCE
#include <ctype.h>
#include <dirent.h>
#include <dlfcn.h>
#include <iconv.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <time.h>
#include <unistd.h>

/* Maps a Windows path (backslashes, drive letter) to a Linux one, matching each part that does not
   exist as written without regard to case (native code does not get MONO_IOMAP). */
static void unix_path(const char *win, char *out)
{
    char tmp[4096], *c, *sv; DIR *d; struct dirent *e; size_t n;
    if (isalpha((unsigned char)win[0]) && win[1] == ':') win += 2;
    snprintf(tmp, sizeof tmp, "%s", win);
    for (c = tmp; *c; c++) if (*c == '\\') *c = '/';
    strcpy(out, tmp[0] == '/' ? "" : ".");
    for (c = strtok_r(tmp, "/", &sv); c; c = strtok_r(NULL, "/", &sv)) {
        n = strlen(out);
        sprintf(out + n, "/%s", c);
        if (access(out, F_OK) == 0 || (out[n] = 0, !(d = opendir(n ? out : "/")))) { sprintf(out + n, "/%s", c); continue; }
        while ((e = readdir(d)) && strcasecmp(e->d_name, c));
        sprintf(out + n, "/%s", e ? e->d_name : c);
        closedir(d);
    }
}

static char *load(const char *file, char *path, size_t *n)
{
    FILE *f; char *b; long len;
    unix_path(file, path);
    if (!(f = fopen(path, "rb"))) return NULL;
    fseek(f, 0, SEEK_END); len = ftell(f); rewind(f);
    b = malloc(len + 1); *n = fread(b, 1, len, f); b[*n] = 0; fclose(f);
    return b;
}

/* The file text as UTF-8, or NULL when it is not valid in the encoding from. */
static char *conv(const char *b, size_t n, const char *from)
{
    iconv_t cd = iconv_open("UTF-8", from); size_t out = n * 3 + 1; char *t = malloc(out), *i = (char *)b, *o = t;
    if (cd == (iconv_t)-1 || iconv(cd, &i, &n, &o, &out) == (size_t)-1) { free(t); t = NULL; } else *o = 0;
    if (cd != (iconv_t)-1) iconv_close(cd);
    return t;
}

/* True when the text a..z, blanks trimmed, is w without regard to case. */
static int same(const char *a, const char *z, const char *w)
{
    while (a < z && isspace((unsigned char)*a)) a++;
    while (z > a && isspace((unsigned char)z[-1])) z--;
    return (size_t)(z - a) == strlen(w) && !strncasecmp(a, w, z - a);
}

/* Looks for key in the first [sec] of the INI text b. o[0] = end of the section's last line that is
   not blank (-1: no section); o[1], o[2] = start and end (newline included) of the key's line and
   o[3], o[4] = its value, blanks trimmed (o[1] = -1: no key). */
static void scan(const char *b, const char *sec, const char *key, long o[5])
{
    const char *l = b, *e, *c, *s, *q; int in = 0;
    o[0] = o[1] = -1;
    if (!strncmp(l, "\xEF\xBB\xBF", 3)) l += 3;
    for (; *l; l = e + (*e != 0)) {
        if (!(e = strchr(l, '\n'))) e = l + strlen(l);
        c = e > l && e[-1] == '\r' ? e - 1 : e;
        for (s = l; s < c && isspace((unsigned char)*s); s++);
        if (*s == '[') {
            if (in) break;
            if ((in = (q = memchr(s, ']', c - s)) && same(s + 1, q, sec))) o[0] = e - b;
        } else if (in && s < c && *s != ';') {
            o[0] = e - b;
            if (o[1] < 0 && (q = memchr(s, '=', c - s)) && same(s, q, key)) {
                for (q++; q < c && (*q == ' ' || *q == '\t'); q++);
                for (s = c; s > q && (s[-1] == ' ' || s[-1] == '\t'); s--);
                o[1] = l - b; o[2] = e + (*e != 0) - b; o[3] = q - b; o[4] = s - b;
            }
        }
    }
}

/* Copies the value of key (or def when the file, section or key is missing) and a NUL into ret,
   leaving the rest of ret as it was; returns the count copied. */
int GetPrivateProfileStringA(const char *sec, const char *key, const char *def, char *ret, int size, const char *file)
{
    char path[4096], *b, *t = NULL; const char *v = def ? def : ""; size_t n, len = strlen(v); long o[5];
    if ((b = load(file, path, &n))) {
        t = n > 1 && b[0] == '\xFF' && b[1] == '\xFE' ? conv(b, n, "UTF-16") : conv(b, n, "UTF-8");
        if (!t) t = conv(b, n, "WINDOWS-1252");
        free(b);
    }
    if (t && sec && key && (scan(t, sec, key, o), o[1] >= 0)) {
        v = t + o[3], len = o[4] - o[3];
        if (len > 1 && (*v == '"' || *v == '\'') && v[len - 1] == *v) v++, len -= 2;
    } else while (len && v[len - 1] == ' ') len--;
    if (size <= 0) len = 0; else if (len > (size_t)size - 1) len = size - 1;
    if (size > 0) memcpy(ret, v, len), ret[len] = 0;
    free(t);
    return len;
}

int GetPrivateProfileStringW(const char *sec, const char *key, const char *def, char *ret, int size, const char *file)
{
    return GetPrivateProfileStringA(sec, key, def, ret, size, file);
}

/* Sets key=val in [sec], creating the file, section or key as needed; a NULL val deletes the key. */
int WritePrivateProfileStringA(const char *sec, const char *key, const char *val, const char *file)
{
    char path[4096], *b, *ins = NULL; const char *nl; size_t n = 0; long o[5], a, z; FILE *f;
    if (!sec || !key) return 0;
    if (!(b = load(file, path, &n))) b = calloc(1, 1);
    nl = strstr(b, "\r\n") || !n ? "\r\n" : "\n";
    scan(b, sec, key, o);
    if (o[1] >= 0) a = val ? o[3] : o[1], z = val ? o[4] : o[2], ins = strdup(val ? val : "");
    else if (!val) { free(b); return 1; }
    else if (o[0] >= 0) a = z = o[0] + (b[o[0]] == '\n'), asprintf(&ins, "%s%s=%s%s", b[o[0]] ? "" : nl, key, val, nl);
    else a = z = n, asprintf(&ins, "%s[%s]%s%s=%s%s", n && b[n - 1] != '\n' ? nl : "", sec, nl, key, val, nl);
    if ((f = fopen(path, "wb"))) fwrite(b, 1, a, f), fputs(ins, f), fwrite(b + z, 1, n - z, f), fclose(f);
    free(b); free(ins);
    return f != NULL;
}

/* A monotonic clock in 100 ns steps. */
int QueryPerformanceFrequency(long long *f) { *f = 10000000; return 1; }

int QueryPerformanceCounter(long long *c)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    *c = t.tv_sec * 10000000LL + t.tv_nsec / 100;
    return 1;
}

/* Starts the program the command line names, without waiting. A NAME.EXE without a folder is the
   managed stand-in beside this library (DorbeFen's folder), run with mono; other commands go to
   the shell. Returns 33 (above 31 means started). */
unsigned WinExec(const char *cmd, unsigned show)
{
    char prog[4096], path[4096], *line; const char *r, *d; size_t n; Dl_info i;
    while (*cmd == ' ') cmd++;
    r = *cmd == '"' ? strchr(cmd + 1, '"') : NULL;
    r = r ? r + 1 : cmd + strcspn(cmd, " ");
    n = r - cmd - 2 * (*cmd == '"');
    snprintf(prog, sizeof prog, "%.*s", (int)n, cmd + (*cmd == '"'));
    if (n > 4 && !strcasecmp(prog + n - 4, ".exe")) {
        if (!strpbrk(prog, "\\/") && dladdr((void *)WinExec, &i) && (d = strrchr(i.dli_fname, '/')))
            snprintf(path, sizeof path, "%.*s/%s", (int)(d - i.dli_fname), i.dli_fname, prog), strcpy(prog, path);
        unix_path(prog, path);
        asprintf(&line, "mono '%s'%s &", path, r);
    } else asprintf(&line, "%s &", cmd);
    system(line); free(line);
    return 33;
}

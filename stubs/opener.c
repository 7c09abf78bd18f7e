/* Stand-in for the Windows shell's "open" (ShellExecute), loaded into Mono with LD_PRELOAD.
 * Mono 6.8 tries to run Process.Start("https://...") or Process.Start("aide.htm") as a program
 * and never hands it to the desktop's opener. For exactly two kinds of target, a URL-like name
 * (scheme:..., also when Mono has put a folder in front of it) that is no file, and an existing
 * regular file that is not executable, this library answers access() and stat() as for an
 * executable and turns execve() into "<opener> <target>", the opener being xdg-open found on
 * PATH, run without this library. Anything else keeps its normal behaviour. */
#define _GNU_SOURCE
#include <ctype.h>
#include <dlfcn.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <unistd.h>

#define REAL(name) ((__typeof__(&name))dlsym(RTLD_NEXT, #name))

/* The URL in p ("scheme:rest", at the start or after a '/'), or NULL. */
static const char *url(const char *p)
{
    struct stat st;
    if (!p || REAL(stat)(p, &st) == 0) return NULL;
    for (const char *s = p; s; s = strchr(s, '/') ? strchr(s, '/') + 1 : NULL) {
        const char *e = s;
        if (!isalpha((unsigned char)*e)) continue;
        while (isalnum((unsigned char)*e) || *e == '+' || *e == '-' || *e == '.') e++;
        if (*e == ':' && e[1]) return s;
    }
    return NULL;
}

static int plain_file(const char *p)
{
    struct stat st;
    return p && REAL(stat)(p, &st) == 0 && S_ISREG(st.st_mode) && !(st.st_mode & 0111);
}

int access(const char *p, int mode)
{
    if ((mode & X_OK) && (url(p) || plain_file(p))) return 0;
    return REAL(access)(p, mode);
}

int stat(const char *p, struct stat *st)
{
    if (!url(p)) return REAL(stat)(p, st);
    memset(st, 0, sizeof *st);
    st->st_mode = S_IFREG | 0755;
    return 0;
}

int stat64(const char *p, struct stat64 *st)
{
    return stat(p, (struct stat *)st);
}

int execve(const char *p, char *const argv[], char *const envp[])
{
    const char *arg = url(p) ? url(p) : plain_file(p) ? p : NULL;
    if (!arg) return REAL(execve)(p, argv, envp);
    char opener[4096] = "";
    for (const char *d = getenv("PATH"); d && *d; d += strcspn(d, ":") + (d[strcspn(d, ":")] == ':')) {
        snprintf(opener, sizeof opener, "%.*s/xdg-open", (int)strcspn(d, ":"), d);
        if (REAL(access)(opener, X_OK) == 0) break;
        opener[0] = 0;
    }
    size_t n = 0;
    while (envp[n]) n++;
    char **env = calloc(n + 1, sizeof *env), *args[] = { opener, (char *)arg, NULL };
    for (size_t i = 0, j = 0; i < n; i++)
        if (strncmp(envp[i], "LD_PRELOAD=", 11)) env[j++] = envp[i];
    return REAL(execve)(opener, args, env);
}

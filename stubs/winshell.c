/*
 * Stand-in for the Windows shell (not part of the program): an LD_PRELOAD library for
 * Mono on Linux. What Windows would open by the shell - a URL, a path with a drive letter
 * (C:\..., which Mono may pass on as /Windows/...), a data file opened by association
 * (.lnk .vbs .chm .cpl .msc), a shell folder (GodMode.{CLSID}) or a plain folder - Mono
 * cannot start. This library makes such a target
 * look like an existing executable file and turns its execve into a call of the logger
 * "winshell" that lies beside this library, which writes one line to $WINSHELL_LOG.
 * Build: gcc -shared -fPIC -o libwinshell.so winshell.c -ldl
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <limits.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sys/stat.h>
#include <unistd.h>

/* Where in the path the Windows target starts, or NULL when it is a Linux path. */
static const char *windows_target(const char *path)
{
    static const char *exts[] = { ".lnk", ".vbs", ".chm", ".cpl", ".msc" };
    const char *p;
    size_t i, n;

    if (path == NULL)
        return NULL;
    if ((p = strstr(path, "http:/")) != NULL || (p = strstr(path, "https:/")) != NULL)
        return p;
    for (p = path; *p; p++)
        if ((p == path || p[-1] == '/') && ((*p | 32) >= 'a' && (*p | 32) <= 'z')
            && p[1] == ':' && (p[2] == '\\' || p[2] == '/'))
            return p;
    if (strncasecmp(path, "/windows/", 9) == 0)    /* Mono turns C:\Windows\x into /Windows/x */
        return path;
    if (strstr(path, ".{") != NULL)
        return path;
    n = strlen(path);
    for (i = 0; i < sizeof exts / sizeof *exts; i++)
        if (n > 4 && strcasecmp(path + n - 4, exts[i]) == 0)
            return path;
    return NULL;
}

static void fake_stat(struct stat *st)
{
    memset(st, 0, sizeof *st);
    st->st_mode = S_IFREG | 0755;
    st->st_nlink = 1;
}

/* A folder that Mono has just checked as a program to start: its next stat answers "file". */
static __thread char folder_to_open[PATH_MAX];

int access(const char *path, int mode)
{
    static int (*real)(const char *, int);
    static int (*real_stat)(const char *, struct stat *);
    struct stat st;
    if (!real) {
        real = dlsym(RTLD_NEXT, "access");
        real_stat = dlsym(RTLD_NEXT, "stat");
    }
    if (real(path, mode) == 0) {
        if ((mode & X_OK) && strlen(path) < PATH_MAX && real_stat(path, &st) == 0 && S_ISDIR(st.st_mode))
            strcpy(folder_to_open, path);
        return 0;
    }
    if (windows_target(path)) {
        errno = 0;
        return 0;
    }
    return -1;
}

#define STAT_HOOK(name, type)                                        \
    int name(const char *path, type *st)                              \
    {                                                                 \
        static int (*real)(const char *, type *);                     \
        if (!real)                                                    \
            real = dlsym(RTLD_NEXT, #name);                           \
        if (path && strcmp(path, folder_to_open) == 0) {              \
            folder_to_open[0] = 0;                                    \
            fake_stat((struct stat *)st);                             \
            return 0;                                                 \
        }                                                             \
        if (real(path, st) == 0)                                      \
            return 0;                                                 \
        if (windows_target(path)) {                                   \
            fake_stat((struct stat *)st);                             \
            errno = 0;                                                \
            return 0;                                                 \
        }                                                             \
        return -1;                                                    \
    }
STAT_HOOK(stat, struct stat)
STAT_HOOK(stat64, struct stat64)

int execve(const char *path, char *const argv[], char *const envp[])
{
    static int (*real)(const char *, char *const[], char *const[]);
    const char *target = windows_target(path);
    struct stat st;
    char logger[PATH_MAX];
    char *args[256];
    Dl_info info;
    int i;

    if (!real)
        real = dlsym(RTLD_NEXT, "execve");
    if (!target && !(stat(path, &st) == 0 && S_ISDIR(st.st_mode)))
        return real(path, argv, envp);
    if (!dladdr((void *)execve, &info) || strlen(info.dli_fname) >= sizeof logger - 10)
        return real(path, argv, envp);
    strcpy(logger, info.dli_fname);
    strcpy(strrchr(logger, '/') + 1, "winshell");
    args[0] = logger;
    args[1] = (char *)(target ? target : path);
    for (i = 1; argv[i] && i < 254; i++)
        args[i + 1] = argv[i];
    args[i + 1] = NULL;
    return real(logger, args, envp);
}

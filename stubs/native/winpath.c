/*
 * Stand-in for Windows' file names, for CyroRix under Mono, preloaded (LD_PRELOAD): the launcher
 * builds its paths the Windows way, with backslashes, and Mono 6 no longer maps them (MONO_IOMAP
 * is gone). Each file call below gets its path with the backslashes turned into slashes.
 */
#define _GNU_SOURCE
#include <dirent.h>
#include <dlfcn.h>
#include <fcntl.h>
#include <limits.h>
#include <stdarg.h>
#include <stdio.h>
#include <string.h>
#include <sys/stat.h>
#include <sys/types.h>
#include <unistd.h>
#include <utime.h>

/* Copies path into buffer with slashes for backslashes. */
static const char *unix_path(const char *path, char *buffer)
{
    size_t i;
    if (!path || !strchr(path, '\\') || strlen(path) >= PATH_MAX)
        return path;
    for (i = 0; path[i]; i++)
        buffer[i] = path[i] == '\\' ? '/' : path[i];
    buffer[i] = '\0';
    return buffer;
}

#define NEXT(name) ((__typeof__(&name))dlsym(RTLD_NEXT, #name))

/* A call whose first argument is a path. */
#define PATH_CALL(result, name, params, ...) \
    result name params \
    { \
        char buffer[PATH_MAX]; \
        path = unix_path(path, buffer); \
        return NEXT(name)(__VA_ARGS__); \
    }

/* A call whose first two arguments are paths. */
#define TWO_PATH_CALL(name) \
    int name(const char *from, const char *to) \
    { \
        char buffer1[PATH_MAX], buffer2[PATH_MAX]; \
        return NEXT(name)(unix_path(from, buffer1), unix_path(to, buffer2)); \
    }

int open(const char *path, int flags, ...)
{
    char buffer[PATH_MAX];
    mode_t mode = 0;
    va_list args;
    va_start(args, flags);
    if (flags & (O_CREAT | O_TMPFILE))
        mode = va_arg(args, mode_t);
    va_end(args);
    return NEXT(open)(unix_path(path, buffer), flags, mode);
}

PATH_CALL(FILE *, fopen, (const char *path, const char *mode), path, mode)
PATH_CALL(int, stat, (const char *path, struct stat *buf), path, buf)
PATH_CALL(int, lstat, (const char *path, struct stat *buf), path, buf)
PATH_CALL(int, access, (const char *path, int mode), path, mode)
PATH_CALL(int, chdir, (const char *path), path)
PATH_CALL(int, chmod, (const char *path, mode_t mode), path, mode)
PATH_CALL(int, mkdir, (const char *path, mode_t mode), path, mode)
PATH_CALL(int, rmdir, (const char *path), path)
PATH_CALL(int, unlink, (const char *path), path)
PATH_CALL(DIR *, opendir, (const char *path), path)
PATH_CALL(ssize_t, readlink, (const char *path, char *buf, size_t size), path, buf, size)
PATH_CALL(char *, realpath, (const char *path, char *resolved), path, resolved)
PATH_CALL(int, utime, (const char *path, const struct utimbuf *times), path, times)
PATH_CALL(int, utimes, (const char *path, const struct timeval times[2]), path, times)
PATH_CALL(int, execv, (const char *path, char *const argv[]), path, argv)
PATH_CALL(int, execve, (const char *path, char *const argv[], char *const envp[]), path, argv, envp)
TWO_PATH_CALL(rename)
TWO_PATH_CALL(link)
TWO_PATH_CALL(symlink)

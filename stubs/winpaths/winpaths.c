/*
 * Stand-in for Windows path handling, which Mono 6.8 has only in part: MONO_IOMAP=all maps the
 * program's "C:\Models\x" paths when files are opened, but not when they are deleted, moved,
 * listed or when folders are made. Loaded with LD_PRELOAD into Mono, this library turns every
 * backslash of a path handed to these C library calls into a slash, so "C:\Models\x" is the file
 * C:/Models/x under the working folder. Paths without a backslash pass unchanged.
 */
#define _GNU_SOURCE
#include <dirent.h>
#include <dlfcn.h>
#include <fcntl.h>
#include <limits.h>
#include <stdarg.h>
#include <string.h>
#include <sys/stat.h>
#include <sys/statfs.h>
#include <sys/time.h>
#include <unistd.h>
#include <utime.h>

static const char *slashes(const char *path, char *buffer)
{
    size_t i;

    if (path == NULL || strchr(path, '\\') == NULL || strlen(path) >= PATH_MAX)
        return path;
    for (i = 0; path[i]; i++)
        buffer[i] = path[i] == '\\' ? '/' : path[i];
    buffer[i] = '\0';
    return buffer;
}

#define NEXT(name) ((__typeof__(&name)) dlsym(RTLD_NEXT, #name))

/* A call whose first argument is a path. */
#define ONE_PATH(type, name, params, args)          \
    type name params                                \
    {                                               \
        char buffer[PATH_MAX];                      \
        path = slashes(path, buffer);               \
        return NEXT(name) args;                     \
    }

/* A call whose first two arguments are paths. */
#define TWO_PATHS(name)                                              \
    int name(const char *from, const char *to)                       \
    {                                                                \
        char from_buffer[PATH_MAX], to_buffer[PATH_MAX];             \
        return NEXT(name)(slashes(from, from_buffer), slashes(to, to_buffer)); \
    }

ONE_PATH(int, stat, (const char *path, struct stat *buf), (path, buf))
ONE_PATH(int, lstat, (const char *path, struct stat *buf), (path, buf))
ONE_PATH(int, access, (const char *path, int mode), (path, mode))
ONE_PATH(int, chdir, (const char *path), (path))
ONE_PATH(int, chmod, (const char *path, mode_t mode), (path, mode))
ONE_PATH(int, mkdir, (const char *path, mode_t mode), (path, mode))
ONE_PATH(int, rmdir, (const char *path), (path))
ONE_PATH(int, unlink, (const char *path), (path))
ONE_PATH(DIR *, opendir, (const char *path), (path))
ONE_PATH(ssize_t, readlink, (const char *path, char *buf, size_t size), (path, buf, size))
ONE_PATH(char *, realpath, (const char *path, char *resolved), (path, resolved))
ONE_PATH(int, utime, (const char *path, const struct utimbuf *times), (path, times))
ONE_PATH(int, utimes, (const char *path, const struct timeval times[2]), (path, times))
ONE_PATH(int, statfs, (const char *path, struct statfs *buf), (path, buf))
TWO_PATHS(rename)
TWO_PATHS(link)
TWO_PATHS(symlink)

int open(const char *path, int flags, ...)
{
    char buffer[PATH_MAX];
    mode_t mode = 0;
    va_list args;

    if (flags & (O_CREAT | O_TMPFILE)) {
        va_start(args, flags);
        mode = va_arg(args, mode_t);
        va_end(args);
    }
    return NEXT(open)(slashes(path, buffer), flags, mode);
}

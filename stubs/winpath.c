/* Stand-in for Windows' path handling under Mono on Linux.
 * Preloaded into mono (LD_PRELOAD), it turns every backslash in a path handed to the C library
 * into a slash, so "C:\Alles Bridge 2.0\x.bri" is the file "C:/Alles Bridge 2.0/x.bri" below the
 * current directory. mkdir also makes the missing parents of such a path, as Windows'
 * CreateDirectory does for the names Mono hands it in one piece.
 * Build: gcc -shared -fPIC -O2 -o winpath.so winpath.c -ldl */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <errno.h>
#include <fcntl.h>
#include <limits.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <dirent.h>
#include <sys/stat.h>
#include <sys/types.h>
#include <unistd.h>

#define REAL(name) static __typeof__(name) *real_##name; \
    if (!real_##name) real_##name = dlsym(RTLD_NEXT, #name)

/* Copies p into buf with '\' turned into '/'; returns p unchanged when it holds none. */
static const char *fix(const char *p, char *buf)
{
    if (!p || !strchr(p, '\\')) return p;
    size_t n = strlen(p);
    if (n >= PATH_MAX) return p;
    for (size_t i = 0; i <= n; i++) buf[i] = p[i] == '\\' ? '/' : p[i];
    return buf;
}

int open(const char *p, int flags, ...)
{
    REAL(open); char b[PATH_MAX]; mode_t m = 0;
    if (flags & (O_CREAT | O_TMPFILE)) { va_list a; va_start(a, flags); m = va_arg(a, mode_t); va_end(a); }
    return real_open(fix(p, b), flags, m);
}
int open64(const char *p, int flags, ...)
{
    REAL(open64); char b[PATH_MAX]; mode_t m = 0;
    if (flags & (O_CREAT | O_TMPFILE)) { va_list a; va_start(a, flags); m = va_arg(a, mode_t); va_end(a); }
    return real_open64(fix(p, b), flags, m);
}
int openat(int d, const char *p, int flags, ...)
{
    REAL(openat); char b[PATH_MAX]; mode_t m = 0;
    if (flags & (O_CREAT | O_TMPFILE)) { va_list a; va_start(a, flags); m = va_arg(a, mode_t); va_end(a); }
    return real_openat(d, fix(p, b), flags, m);
}
int openat64(int d, const char *p, int flags, ...)
{
    REAL(openat64); char b[PATH_MAX]; mode_t m = 0;
    if (flags & (O_CREAT | O_TMPFILE)) { va_list a; va_start(a, flags); m = va_arg(a, mode_t); va_end(a); }
    return real_openat64(d, fix(p, b), flags, m);
}
int stat(const char *p, struct stat *s) { REAL(stat); char b[PATH_MAX]; return real_stat(fix(p, b), s); }
int lstat(const char *p, struct stat *s) { REAL(lstat); char b[PATH_MAX]; return real_lstat(fix(p, b), s); }
int stat64(const char *p, struct stat64 *s) { REAL(stat64); char b[PATH_MAX]; return real_stat64(fix(p, b), s); }
int lstat64(const char *p, struct stat64 *s) { REAL(lstat64); char b[PATH_MAX]; return real_lstat64(fix(p, b), s); }
int fstatat(int d, const char *p, struct stat *s, int f) { REAL(fstatat); char b[PATH_MAX]; return real_fstatat(d, fix(p, b), s, f); }
int fstatat64(int d, const char *p, struct stat64 *s, int f) { REAL(fstatat64); char b[PATH_MAX]; return real_fstatat64(d, fix(p, b), s, f); }
int access(const char *p, int m) { REAL(access); char b[PATH_MAX]; return real_access(fix(p, b), m); }
int rmdir(const char *p) { REAL(rmdir); char b[PATH_MAX]; return real_rmdir(fix(p, b)); }
int unlink(const char *p) { REAL(unlink); char b[PATH_MAX]; return real_unlink(fix(p, b)); }
int chmod(const char *p, mode_t m) { REAL(chmod); char b[PATH_MAX]; return real_chmod(fix(p, b), m); }
DIR *opendir(const char *p) { REAL(opendir); char b[PATH_MAX]; return real_opendir(fix(p, b)); }
char *realpath(const char *p, char *r) { REAL(realpath); char b[PATH_MAX]; return real_realpath(fix(p, b), r); }
FILE *fopen(const char *p, const char *m) { REAL(fopen); char b[PATH_MAX]; return real_fopen(fix(p, b), m); }
FILE *fopen64(const char *p, const char *m) { REAL(fopen64); char b[PATH_MAX]; return real_fopen64(fix(p, b), m); }
int utimensat(int d, const char *p, const struct timespec t[2], int f) { REAL(utimensat); char b[PATH_MAX]; return real_utimensat(d, fix(p, b), t, f); }
int rename(const char *o, const char *n)
{
    REAL(rename); char b1[PATH_MAX], b2[PATH_MAX];
    return real_rename(fix(o, b1), fix(n, b2));
}
int link(const char *o, const char *n)
{
    REAL(link); char b1[PATH_MAX], b2[PATH_MAX];
    return real_link(fix(o, b1), fix(n, b2));
}
int mkdir(const char *p, mode_t m)
{
    REAL(mkdir); char b[PATH_MAX];
    const char *f = fix(p, b);
    if (f == b) { /* a translated path: make its missing parents first */
        for (char *s = b + 1; *s; s++) {
            if (*s != '/') continue;
            *s = '\0'; real_mkdir(b, m); *s = '/';
        }
    }
    return real_mkdir(f, m);
}

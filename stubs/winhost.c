/* Stand-in for Windows' shell "open" of a web address, a document or a folder:
 * Process.Start("https://..."), Process.Start("C:\...\script.vbs") or Process.Start("C:\...\folder").
 * Mono 6.8 on Linux never reaches its xdg-open fallback when it shell-executes something that is
 * no program (the fallback leaves as soon as it begins, mono/mono#19836): it looks an address up
 * as a program file ("<folder>/https://host/page" in the current folder and on PATH), and refuses
 * a document because it is not executable. This library answers that such an address is a
 * program, and in Mono that a readable document may be started. A folder is refused because it is
 * no regular file: Mono asks access(folder, X_OK) and then stat(folder), and to that stat, on the
 * same thread right after that access, this library answers "regular file". Starting any of them
 * runs "xdg-open ADDRESS-OR-FILE-OR-FOLDER" from PATH (stubs/tools/xdg-open). */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <string.h>
#include <sys/stat.h>
#include <unistd.h>
#include <errno.h>
#include <fcntl.h>

static const char *address_in(const char *path)
{
    const char *p;
    if (path == NULL) return NULL;
    if ((p = strstr(path, "/http://")) != NULL || (p = strstr(path, "/https://")) != NULL) return p + 1;
    return NULL;
}

static int (*real_access)(const char *, int);
/* The path of this thread's last access(path, X_OK) call, until its next stat, lstat or fstat call. */
static __thread char probed[4096];
static int (*real_stat)(const char *, struct stat *);

static int in_mono(void)
{
    static int mono = -1;
    if (mono < 0) {
        char exe[512];
        ssize_t n = readlink("/proc/self/exe", exe, sizeof exe - 1);
        exe[n > 0 ? n : 0] = 0;
        const char *name = strrchr(exe, '/');
        mono = name != NULL && strncmp(name + 1, "mono", 4) == 0;
    }
    return mono;
}

/* A readable regular file, in a Mono process. */
static int document(const char *path)
{
    struct stat st;
    if (!real_access) real_access = (int (*)(const char *, int))dlsym(RTLD_NEXT, "access");
    if (!real_stat) real_stat = (int (*)(const char *, struct stat *))dlsym(RTLD_NEXT, "stat");
    return in_mono() && real_stat(path, &st) == 0 && S_ISREG(st.st_mode) && real_access(path, R_OK) == 0;
}

/* A folder, in a Mono process. */
static int folder(const char *path)
{
    struct stat st;
    if (!real_stat) real_stat = (int (*)(const char *, struct stat *))dlsym(RTLD_NEXT, "stat");
    return in_mono() && real_stat(path, &st) == 0 && S_ISDIR(st.st_mode);
}

/* After a stat call that gave result: its ctime becomes the birth time, in a Mono process. */
static int born(int dirfd, const char *path, int flags, int result, struct stat *st)
{
    struct statx sx;
    int saved = errno;
    if (result == 0 && in_mono() && statx(dirfd, path, flags, STATX_BTIME, &sx) == 0 && (sx.stx_mask & STATX_BTIME)) {
        st->st_ctim.tv_sec = sx.stx_btime.tv_sec;
        st->st_ctim.tv_nsec = sx.stx_btime.tv_nsec;
    }
    errno = saved;
    return result;
}

int access(const char *path, int mode)
{
    if (address_in(path)) return 0;
    if (!real_access) real_access = (int (*)(const char *, int))dlsym(RTLD_NEXT, "access");
    int result = real_access(path, mode);
    if (mode == X_OK && strlen(path) < sizeof probed) strcpy(probed, path);
    if (result != 0 && (mode & X_OK) && document(path)) return 0;
    return result;
}

int stat(const char *path, struct stat *st)
{
    if (address_in(path)) {
        memset(st, 0, sizeof *st);
        st->st_mode = S_IFREG | 0755;
        return 0;
    }
    if (!real_stat) real_stat = (int (*)(const char *, struct stat *))dlsym(RTLD_NEXT, "stat");
    int probe = probed[0] && strcmp(probed, path) == 0;
    probed[0] = 0;
    int result = born(AT_FDCWD, path, 0, real_stat(path, st), st);
    if (result == 0 && probe && S_ISDIR(st->st_mode) && in_mono()) st->st_mode = S_IFREG | (st->st_mode & 07777);
    return result;
}

int lstat(const char *path, struct stat *st)
{
    static int (*real)(const char *, struct stat *);
    if (!real) real = (int (*)(const char *, struct stat *))dlsym(RTLD_NEXT, "lstat");
    probed[0] = 0;
    return born(AT_FDCWD, path, AT_SYMLINK_NOFOLLOW, real(path, st), st);
}

int fstat(int fd, struct stat *st)
{
    static int (*real)(int, struct stat *);
    if (!real) real = (int (*)(int, struct stat *))dlsym(RTLD_NEXT, "fstat");
    probed[0] = 0;
    return born(fd, "", AT_EMPTY_PATH, real(fd, st), st);
}

int execve(const char *path, char *const argv[], char *const envp[])
{
    static int (*real)(const char *, char *const[], char *const[]);
    const char *address = address_in(path);
    if (address) {
        char *const open_argv[] = { "xdg-open", (char *)address, NULL };
        return execvpe("xdg-open", open_argv, envp);
    }
    if (!real) real = (int (*)(const char *, char *const[], char *const[]))dlsym(RTLD_NEXT, "execve");
    int result = real(path, argv, envp);
    if (errno == EACCES && (document(path) || folder(path))) {
        char *const open_argv[] = { "xdg-open", (char *)path, NULL };
        return execvpe("xdg-open", open_argv, envp);
    }
    return result;
}

/*
 * Stand-in for the Windows DLLs that PC Boost calls and that are not here, built as one native
 * library that Mono's dllmap points them at (see README, "Stand-ins"):
 *  - dwmapi: the desktop compositor's colorization parameters (ordinals 127 and 131), kept as set;
 *  - shell32: SHEmptyRecycleBin, which succeeds (there is no recycle bin here);
 *  - user32: SendMessage for the SysAnimate32 animation control (ACM_OPEN, ACM_PLAY, ACM_STOP,
 *    ACM_ISPLAYING), which keeps per window whether a clip is open and playing.
 * Loaded with LD_PRELOAD it also lets native code (libgdiplus behind Image.FromFile) and Mono's
 * Directory.CreateDirectory and directory listings use the Windows-style paths with backslashes that MONO_IOMAP=all serves
 * to the rest of the managed code.
 */
#define _GNU_SOURCE
#include <dirent.h>
#include <dlfcn.h>
#include <stdint.h>
#include <stdio.h>
#include <string.h>
#include <sys/stat.h>

typedef struct { uint32_t v[7]; } DwmColorParams;
static DwmColorParams colorization = { { 0x6B74B8FC, 0x6B74B8FC, 8, 43, 49, 50, 0 } };

int DwmpGetColorizationParameters(DwmColorParams *params)
{
    *params = colorization;
    return 0;
}

int DwmpSetColorizationParameters(const DwmColorParams *params, int unknown)
{
    (void)unknown;
    colorization = *params;
    return 0;
}

int SHEmptyRecycleBin(void *hwnd, const void *root, unsigned flags)
{
    (void)hwnd; (void)root; (void)flags;
    return 0;
}

#define WM_USER 0x400
#define ACM_OPEN (WM_USER + 100)
#define ACM_PLAY (WM_USER + 101)
#define ACM_STOP (WM_USER + 102)
#define ACM_ISPLAYING (WM_USER + 104)

static struct { intptr_t hwnd; int open, playing; } clips[64];

static int clip(intptr_t hwnd)
{
    int i;
    for (i = 0; i < 64 && clips[i].hwnd && clips[i].hwnd != hwnd; i++) ;
    if (i == 64) i = 0;
    clips[i].hwnd = hwnd;
    return i;
}

static FILE *open_path(const char *path, const char *mode);

intptr_t SendMessage(intptr_t hwnd, int msg, intptr_t wparam, intptr_t lparam)
{
    int c = clip(hwnd);
    FILE *f;
    switch (msg) {
    case ACM_OPEN:
        f = lparam ? open_path((const char *)lparam, "rb") : NULL;
        clips[c].open = f != NULL;
        clips[c].playing = 0;
        if (f) fclose(f);
        return clips[c].open;
    case ACM_PLAY:
        clips[c].playing = clips[c].open;
        return clips[c].playing;
    case ACM_STOP:
        clips[c].playing = 0;
        return 1;
    case ACM_ISPLAYING:
        return clips[c].playing;
    }
    (void)wparam;
    return 0;
}

/* A path with its backslashes turned into slashes, in buf when it has any. */
static const char *unix_path(const char *path, char *buf, size_t size)
{
    char *p;
    if (!path || !strchr(path, '\\') || strlen(path) >= size) return path;
    strcpy(buf, path);
    for (p = buf; *p; p++) if (*p == '\\') *p = '/';
    return buf;
}

static FILE *open_path(const char *path, const char *mode)
{
    static FILE *(*real)(const char *, const char *);
    char buf[4096];
    if (!real) real = (FILE *(*)(const char *, const char *))dlsym(RTLD_NEXT, "fopen");
    return real(unix_path(path, buf, sizeof buf), mode);
}

FILE *fopen(const char *path, const char *mode) { return open_path(path, mode); }
FILE *fopen64(const char *path, const char *mode) { return open_path(path, mode); }

/* Mono's Directory.CreateDirectory, Directory.Exists and directory listings pass backslash paths on
 * as they are. */
int stat(const char *path, struct stat *st)
{
    static int (*real)(const char *, struct stat *);
    char buf[4096];
    if (!real) real = (int (*)(const char *, struct stat *))dlsym(RTLD_NEXT, "stat");
    return real(unix_path(path, buf, sizeof buf), st);
}

DIR *opendir(const char *path)
{
    static DIR *(*real)(const char *);
    char buf[4096];
    if (!real) real = (DIR *(*)(const char *))dlsym(RTLD_NEXT, "opendir");
    return real(unix_path(path, buf, sizeof buf));
}

int mkdir(const char *path, mode_t mode)
{
    static int (*real)(const char *, mode_t);
    char buf[4096], *p;
    const char *target;
    if (!real) real = (int (*)(const char *, mode_t))dlsym(RTLD_NEXT, "mkdir");
    target = unix_path(path, buf, sizeof buf);
    /* Mono creates the missing parents only of paths it splits, those with slashes. */
    if (target == buf)
        for (p = buf + 1; *p; p++)
            if (*p == '/') { *p = 0; real(buf, mode); *p = '/'; }
    return real(target, mode);
}

/*
 * Stand-in for the Windows DLLs that PC Boost calls and that are not here, built as one native
 * library that Mono's dllmap points them at (see README, "Stand-ins"):
 *  - dwmapi: the desktop compositor's colorization parameters (ordinals 127 and 131), kept as set;
 *  - shell32: SHEmptyRecycleBin, which succeeds (there is no recycle bin here);
 *  - user32: SendMessage for the SysAnimate32 animation control (ACM_OPEN, ACM_PLAY, ACM_STOP,
 *    ACM_ISPLAYING), which keeps per window whether a clip is open and playing, and tells the
 *    parent window when a clip starts or stops (WM_COMMAND with ACN_START or ACN_STOP).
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

#define WM_COMMAND 0x0111
#define ACN_START 1
#define ACN_STOP 2

/* Posts WM_COMMAND, with the notification code in the high word of wParam, to the parent of hwnd.
 * The windows are Mono's WinForms windows, reached through its XplatUI class with the embedding
 * API that the mono executable exports. */
static void notify(intptr_t hwnd, int32_t code)
{
    static void *get_parent, *post_message;
    static void *(*invoke)(void *, void *, void **, void **);
    static void *(*unbox)(void *);
    uint8_t with_owner = 0;
    int32_t msg = WM_COMMAND;
    intptr_t parent, wparam = (intptr_t)code << 16;
    void *args[4] = { &hwnd, &with_owner };
    if (!post_message) {
        void *(*image_loaded)(const char *) = (void *(*)(const char *))dlsym(RTLD_DEFAULT, "mono_image_loaded");
        void *(*class_from_name)(void *, const char *, const char *) = (void *(*)(void *, const char *, const char *))dlsym(RTLD_DEFAULT, "mono_class_from_name");
        void *(*method)(void *, const char *, int) = (void *(*)(void *, const char *, int))dlsym(RTLD_DEFAULT, "mono_class_get_method_from_name");
        void *image = image_loaded ? image_loaded("System.Windows.Forms") : NULL;
        void *xplatui = image ? class_from_name(image, "System.Windows.Forms", "XplatUI") : NULL;
        if (!xplatui) return;
        invoke = (void *(*)(void *, void *, void **, void **))dlsym(RTLD_DEFAULT, "mono_runtime_invoke");
        unbox = (void *(*)(void *))dlsym(RTLD_DEFAULT, "mono_object_unbox");
        get_parent = method(xplatui, "GetParent", 2);
        post_message = method(xplatui, "PostMessage", 4);
    }
    parent = *(intptr_t *)unbox(invoke(get_parent, NULL, args, NULL));
    args[0] = &parent;
    args[1] = &msg;
    args[2] = &wparam;
    args[3] = &hwnd;
    invoke(post_message, NULL, args, NULL);
}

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
        if (clips[c].playing) notify(hwnd, ACN_START);
        return clips[c].playing;
    case ACM_STOP:
        if (clips[c].playing) notify(hwnd, ACN_STOP);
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

/* Stand-in for M-FlashAPI.dll, the native flashing library of 021_MFlash (a device's API that
   can't be had here): the 16 functions M-Flash calls. The device it reports comes from the
   setting MFLASH_DEVICE (an environment variable holding the device's "NAME=value|" fields, e.g.
   "DEVID=1|DEVTYPE=07|DEVSN=123|DEVBPSWVERS=R1|"; unset = no device). The flash file it is given
   is read for real (size, time, checksum; the whole file is one code group). A flash reports its
   progress as the library does, with the registered WM_MFLASH_STATUS_UPDATE message (WParam = an
   ANSI status text, LParam = device id), sent to the M-Flash window through the X server as the
   Mono Windows Forms post message. Built with gcc by build.sh. */
#define _GNU_SOURCE
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>
#include <unistd.h>
#include <pthread.h>
#include <dlfcn.h>
#include <sys/stat.h>
#include <sys/time.h>
#include <sys/mman.h>

static char flash_file[4096];
static long file_size = -1;
static time_t file_time;
static unsigned int file_sum;
static int options, logger, flash_mode, flash_ms;
static char last_status[256] = "IDLE";

/* Writes text into a string buffer handed in by reference (M-Flash sizes its buffers with spaces:
   at least 64 characters, larger than any text written here), never past the buffer's text. */
static void put(char *buf, const char *text)
{
    size_t n;
    if (buf == NULL) return;
    n = strnlen(buf, 65536);
    if (strlen(text) < n) n = strlen(text);
    memcpy(buf, text, n);
    buf[n] = '\0';
}

static const char *device(void)
{
    const char *d = getenv("MFLASH_DEVICE");
    return (d != NULL && strstr(d, "DEVID") != NULL) ? d : NULL;
}

int M_FlashGetVersion(char *v) { put(v, "1.0.0.0"); return 0; }
int M_FlashInit(void) { return 0; }
int M_FlashClose(void) { return 0; }
int M_FlashSetOptions(int opts) { options = opts; return 0; }
int M_FlashSetLoggerState(int state) { logger = state; return 0; }

int M_FlashInitFlashFiles(char *name, int index)
{
    FILE *f;
    struct stat st;
    int c;
    file_size = -1;
    if (name == NULL || stat(name, &st) != 0 || (f = fopen(name, "rb")) == NULL) return 1;
    snprintf(flash_file, sizeof flash_file, "%s", name);
    file_time = st.st_mtime;
    file_sum = 0;
    file_size = 0;
    while ((c = fgetc(f)) != EOF) { file_sum += (unsigned char)c; file_size++; }
    fclose(f);
    return 0;
}

int M_FlashGetFlashFileInfo(char *buf, int index)
{
    char text[512], created[64];
    if (file_size < 0) { put(buf, "ERROR=NO_FILE|"); return 1; }
    strftime(created, sizeof created, "%Y-%m-%d %H:%M:%S", localtime(&file_time));
    snprintf(text, sizeof text, "FILECREATED=%s|FILESIZE=%ld|RAMDLVERS=|BOOTLOADER=|CHIPSET=|PLATFORM=|HABTYPE=|", created, file_size);
    put(buf, text);
    return 0;
}

int M_FlashGetCodeGroupStats(char *buf, int index)
{
    char text[256];
    if (file_size < 0) { put(buf, ""); return 1; }
    snprintf(text, sizeof text, "SWBLOCK0=0|SADDR0=00000000|EADDR0=%08lX|CHKSM0=%04X|", file_size, file_sum & 0xFFFF);
    put(buf, text);
    return 0;
}

int M_FlashGetFlashData(char *out, int group, int start, int end, int mode, int dev, int loc)
{
    FILE *f = fopen(flash_file, "rb");
    char *text, *p;
    int c, i;
    if (f == NULL || end < start) { if (f) fclose(f); put(out, ""); return 1; }
    text = p = calloc((size_t)(end - start + 1) * 2 + 1, 1);
    fseek(f, start, SEEK_SET);
    for (i = start; i <= end && (c = fgetc(f)) != EOF; i++) p += sprintf(p, "%02X", c);
    fclose(f);
    put(out, text);
    free(text);
    return 0;
}

/* The device's fields; while it is switched to flash mode its DEVTYPE reads 15. */
int M_FlashGetDevTranspInfo(char *buf)
{
    char text[4096];
    if (device() == NULL) { put(buf, "NO_DEVICES|"); return 1; }
    snprintf(text, sizeof text, "%s%s", flash_mode ? "DEVTYPE=15|" : "", device());
    put(buf, text);
    return 0;
}

int M_FlashGetDeviceConfig(char *buf, int dev)
{
    if (device() == NULL) { put(buf, "NO_DEVICES|"); return 1; }
    put(buf, device());
    return 0;
}

int M_FlashInitDevMode(int dev)
{
    if (device() == NULL) return 1;
    flash_mode = 1;
    return 0;
}

int M_FlashGetErrStr(char *buf, int code)
{
    char text[64];
    snprintf(text, sizeof text, "M-Flash error %d", code);
    put(buf, text);
    return 0;
}

int M_FlashGetFlashStatus(char *buf, int dev) { put(buf, last_status); return 0; }
int M_FlashGetFlashTime(int dev, int *ms) { if (ms) *ms = flash_ms; return 0; }

/* ---- status messages to the M-Flash window (Mono's X11 post message) ---- */
typedef struct {
    int type; unsigned long serial; int send_event; void *display; unsigned long window;
    unsigned long message_type; int format; long l[5];
} ClientMessage;
typedef union { ClientMessage client; long pad[24]; } Event;

static void *(*xOpenDisplay)(const char *);
static unsigned long (*xInternAtom)(void *, const char *, int);
static unsigned long (*xDefaultRootWindow)(void *);
static int (*xQueryTree)(void *, unsigned long, unsigned long *, unsigned long *, unsigned long **, unsigned int *);
static int (*xFetchName)(void *, unsigned long, char **);
static int (*xSendEvent)(void *, unsigned long, int, long, Event *);
static int (*xFlush)(void *);
static int (*xFree)(void *);
static int (*xCloseDisplay)(void *);

/* The window named "M-Flash ..." below Parent, and the first window inside it (the form's client). */
static unsigned long find_form(void *d, unsigned long parent, unsigned long *client)
{
    unsigned long root, up, *kids = NULL, found = 0;
    unsigned int n, i;
    char *name = NULL;
    if (xFetchName(d, parent, &name) && name != NULL) {
        if (strncmp(name, "M-Flash", 7) == 0) found = parent;
        xFree(name);
    }
    if (!xQueryTree(d, parent, &root, &up, &kids, &n)) return 0;
    if (found) *client = n > 0 ? kids[0] : found;
    for (i = 0; i < n && !found; i++) found = find_form(d, kids[i], client);
    if (kids) xFree(kids);
    return found;
}

static int status_message(void)
{
    static int id;
    Dl_info self;
    char path[4096], *slash;
    void *lib;
    int (*reg)(const char *);
    if (id) return id;
    if (!dladdr((void *)status_message, &self)) return 0;
    snprintf(path, sizeof path, "%s", self.dli_fname);
    slash = strrchr(path, '/');
    snprintf(slash ? slash + 1 : path, sizeof path - (slash ? slash + 1 - path : 0), "libuser32.so");
    lib = dlopen(path, RTLD_NOW);
    reg = lib ? (int (*)(const char *))dlsym(lib, "RegisterWindowMessageA") : NULL;
    id = reg ? reg("WM_MFLASH_STATUS_UPDATE") : 0;
    return id;
}

/* A copy of Text that the window reads later. The X server carries 32 bits of each field, so it
   lies in the low 2 GB of the address space (a ring of 64 KB, of which a flash uses little). */
static char *low_copy(const char *text)
{
    static char *ring;
    static size_t used;
    size_t n = strlen(text) + 1;
    if (ring == NULL) ring = mmap(NULL, 65536, PROT_READ | PROT_WRITE, MAP_PRIVATE | MAP_ANONYMOUS | MAP_32BIT, -1, 0);
    if (ring == MAP_FAILED || n > 1024) return NULL;
    if (used + n > 65536) used = 0;
    memcpy(ring + used, text, n);
    used += n;
    return ring + used - n;
}

static void post_status(const char *text, int dev)
{
    void *x = dlopen("libX11.so.6", RTLD_NOW), *d;
    unsigned long form, client = 0;
    Event ev;
    snprintf(last_status, sizeof last_status, "%s", text);
    if (x == NULL) return;
    xOpenDisplay = dlsym(x, "XOpenDisplay"); xInternAtom = dlsym(x, "XInternAtom");
    xDefaultRootWindow = dlsym(x, "XDefaultRootWindow"); xQueryTree = dlsym(x, "XQueryTree");
    xFetchName = dlsym(x, "XFetchName"); xSendEvent = dlsym(x, "XSendEvent");
    xFlush = dlsym(x, "XFlush"); xFree = dlsym(x, "XFree"); xCloseDisplay = dlsym(x, "XCloseDisplay");
    if ((d = xOpenDisplay(NULL)) == NULL) return;
    form = find_form(d, xDefaultRootWindow(d), &client);
    if (form && status_message()) {
        memset(&ev, 0, sizeof ev);
        ev.client.type = 33; /* ClientMessage */
        ev.client.window = client;
        ev.client.message_type = xInternAtom(d, "_SWF_PostMessageAtom", 0);
        ev.client.format = 32;
        ev.client.l[0] = (long)client;
        ev.client.l[1] = status_message();
        ev.client.l[2] = (long)low_copy(text);
        ev.client.l[3] = dev;
        xSendEvent(d, client, 0, 0, &ev);
        xFlush(d);
    }
    xCloseDisplay(d);
}

static void *flash_thread(void *arg)
{
    int dev = (int)(long)arg, p;
    char text[128];
    struct timeval t0, t1;
    gettimeofday(&t0, NULL);
    for (p = 0; p < 100; p += 20) {
        snprintf(text, sizeof text, "MFLASH_STATUS=Flashing code group 0|MFLASH_PROG=%d", p);
        post_status(text, dev);
        usleep(100000 + (useconds_t)(file_size / 100)); /* time grows with the file */
    }
    gettimeofday(&t1, NULL);
    flash_ms = (int)((t1.tv_sec - t0.tv_sec) * 1000 + (t1.tv_usec - t0.tv_usec) / 1000);
    flash_mode = 0;
    post_status("MFLASH_STATUS=Flash complete|MFLASH_PROG=100", dev);
    return NULL;
}

int M_FlashStartFlash(int dev)
{
    pthread_t t;
    if (device() == NULL || file_size < 0) {
        /* M-Flash reads the reason up to the "|" before the next field */
        post_status("MFLASH_ERROR=No device or no flash file|MFLASH_PROG=0", dev);
        post_status("MFLASH_STATUS=Flash complete|MFLASH_PROG=0", dev);
        return 1;
    }
    if (pthread_create(&t, NULL, flash_thread, (void *)(long)dev) != 0) return 1;
    pthread_detach(t);
    return 0;
}

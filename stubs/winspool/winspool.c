/* Stand-in for the raw printing calls of Windows' spooler (winspool.drv), built as
   libwinspool.drv.so, the name Mono probes beside the program for DllImport "winspool.drv". It
   holds the calls that CCodigoBarra makes to send label printer commands (EPL/ZPL): the bytes of a
   document go to the named CUPS queue as one raw job. A cups-pdf queue makes PDFs of what it gets
   and takes no raw jobs, so there the bytes are written to a .prn file in cups-pdf's folder
   (${HOME}/PDF, the Out setting of Debian's cups-pdf.conf). The CUPS calls come from libcups. */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <unistd.h>

typedef struct { char *name, *value; } cups_option_t;
typedef struct { char *name, *instance; int is_default, num_options; cups_option_t *options; } cups_dest_t;
cups_dest_t *cupsGetNamedDest(void *http, const char *name, const char *instance);
const char *cupsGetOption(const char *name, int num_options, cups_option_t *options);
void cupsFreeDests(int num_dests, cups_dest_t *dests);
int cupsPrintFile(const char *name, const char *filename, const char *title, int num_options,
                  cups_option_t *options);

typedef struct { const uint16_t *DocumentName, *OutputFile, *DataType; } DOC_INFO_1W;

typedef struct {
    char name[256], title[256];
    int to_file;
    char *data;
    size_t size;
} Printer;

/* UTF-16 text (as Mono passes a Unicode string) to UTF-8. */
static void utf8(const uint16_t *s, char *out, size_t size) {
    size_t n = 0;
    for (; s && *s && n + 4 < size; s++) {
        unsigned c = *s;
        if (c >= 0xD800 && c < 0xDC00 && s[1] >= 0xDC00 && s[1] < 0xE000)
            c = 0x10000 + ((c - 0xD800) << 10) + (*++s - 0xDC00);
        if (c < 0x80) out[n++] = c;
        else if (c < 0x800) { out[n++] = 0xC0 | c >> 6; out[n++] = 0x80 | (c & 0x3F); }
        else if (c < 0x10000) {
            out[n++] = 0xE0 | c >> 12; out[n++] = 0x80 | (c >> 6 & 0x3F); out[n++] = 0x80 | (c & 0x3F);
        } else {
            out[n++] = 0xF0 | c >> 18; out[n++] = 0x80 | (c >> 12 & 0x3F);
            out[n++] = 0x80 | (c >> 6 & 0x3F); out[n++] = 0x80 | (c & 0x3F);
        }
    }
    out[n] = 0;
}

long OpenPrinterW(const uint16_t *name, Printer **handle, void *defaults) {
    (void)defaults;
    Printer *p = calloc(1, sizeof *p);
    utf8(name, p->name, sizeof p->name);
    cups_dest_t *dest = cupsGetNamedDest(NULL, p->name, NULL);
    if (!dest) { free(p); *handle = NULL; return 0; }
    const char *uri = cupsGetOption("device-uri", dest->num_options, dest->options);
    p->to_file = uri && !strncmp(uri, "cups-pdf:", 9);
    cupsFreeDests(1, dest);
    *handle = p;
    return 1;
}

long StartDocPrinterW(Printer *p, int level, DOC_INFO_1W *info) {
    if (!p || level != 1) return 0;
    utf8(info ? info->DocumentName : NULL, p->title, sizeof p->title);
    free(p->data);
    p->data = NULL;
    p->size = 0;
    return 1;
}

long StartPagePrinter(Printer *p) { return p != NULL; }
long EndPagePrinter(Printer *p) { return p != NULL; }

/* The text comes as UTF-8 (Mono's ANSI) and count is its length in characters: the printer gets
   one byte per character, as from a Windows ANSI code page (Latin-1 here). */
long WritePrinter(Printer *p, const unsigned char *text, int count, int *written) {
    if (!p) return 0;
    p->data = realloc(p->data, p->size + count);
    for (int i = 0; i < count && *text; i++) {
        unsigned c = *text++;
        if (c >= 0xC0 && (*text & 0xC0) == 0x80) {
            unsigned extra = c >= 0xF0 ? 3 : c >= 0xE0 ? 2 : 1;
            c &= 0x3F >> extra;
            while (extra-- && (*text & 0xC0) == 0x80) c = c << 6 | (*text++ & 0x3F);
            if (c > 0xFF) c = '?';
        }
        p->data[p->size++] = c;
    }
    *written = count;
    return 1;
}

long EndDocPrinter(Printer *p) {
    char path[1024], *c;
    int ok, fd;
    if (!p) return 0;
    if (p->to_file) {
        const char *home = getenv("HOME");
        snprintf(path, sizeof path, "%s/PDF", home ? home : ".");
        mkdir(path, 0700);
        size_t folder = strlen(path) + 1;
        snprintf(path + folder - 1, sizeof path - folder, "/%s-XXXXXX.prn", p->title[0] ? p->title : "label");
        for (c = path + folder; *c; c++) if (*c == '/') *c = '_';
        fd = mkstemps(path, 4);
    } else {
        snprintf(path, sizeof path, "/tmp/winspool-XXXXXX");
        fd = mkstemp(path);
    }
    if (fd < 0) return 0;
    ok = write(fd, p->data, p->size) == (ssize_t)p->size;
    close(fd);
    if (!p->to_file) {
        cups_option_t raw = { "raw", "true" };
        ok = ok && cupsPrintFile(p->name, path, p->title, 1, &raw) > 0;
        unlink(path);
    }
    return ok;
}

long ClosePrinter(Printer *p) {
    if (!p) return 0;
    free(p->data);
    free(p);
    return 1;
}

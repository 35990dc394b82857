/*
 * Stand-in for the Windows print spooler's winspool.drv, which this machine lacks: the entry points that
 * RawPrinterHelper calls. The printer is a folder, PRINTER_DIR (else the current folder): each document
 * written to printer NAME is appended to PRINTER_DIR/NAME.prn, and ReadPrinter returns the bytes of
 * PRINTER_DIR/NAME.reply, failing where that file is missing (the printer does not answer).
 * Build: gcc -shared -fPIC -o libwinspool.drv.so winspool.c
 */
#include <errno.h>
#include <stdio.h>
#include <stdlib.h>

typedef struct {
    char name[256];
    FILE *doc;
} PRINTER;

static FILE *open_file(const PRINTER *p, const char *ext, const char *mode)
{
    char path[4096];
    const char *dir = getenv("PRINTER_DIR");

    snprintf(path, sizeof path, "%s/%s.%s", dir && *dir ? dir : ".", p->name, ext);
    return fopen(path, mode);
}

int OpenPrinterA(const char *name, PRINTER **handle, void *defaults)
{
    PRINTER *p;

    (void)defaults;
    if (!name || !*name) {
        errno = ENOENT;
        return 0;
    }
    p = calloc(1, sizeof *p);
    snprintf(p->name, sizeof p->name, "%s", name);
    *handle = p;
    return 1;
}

int StartDocPrinterA(PRINTER *p, unsigned level, void *docinfo)
{
    (void)level;
    (void)docinfo;
    p->doc = open_file(p, "prn", "ab");
    return p->doc != NULL;
}

int StartPagePrinter(PRINTER *p)
{
    return p->doc != NULL;
}

int WritePrinter(PRINTER *p, const void *bytes, unsigned count, unsigned *written)
{
    *written = (unsigned)fwrite(bytes, 1, count, p->doc);
    return *written == count;
}

int EndPagePrinter(PRINTER *p)
{
    return fflush(p->doc) == 0;
}

int EndDocPrinter(PRINTER *p)
{
    int ok = fclose(p->doc) == 0;

    p->doc = NULL;
    return ok;
}

int ReadPrinter(PRINTER *p, void *buffer, unsigned size, unsigned *read)
{
    FILE *reply = open_file(p, "reply", "rb");

    *read = 0;
    if (!reply)
        return 0;
    *read = (unsigned)fread(buffer, 1, size, reply);
    fclose(reply);
    return 1;
}

int ClosePrinter(PRINTER *p)
{
    if (p->doc)
        fclose(p->doc);
    free(p);
    return 1;
}

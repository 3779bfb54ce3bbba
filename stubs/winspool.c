/* STAND-IN: the Windows spooler's job calls (winspool.Drv OpenPrinterW, EnumJobsW, ClosePrinter)
 * that 002's Module1 declares, answered from CUPS. Mono maps "winspool.Drv" to this library
 * through a dllmap in the part's app.config. Handles are small numbers standing for printer names. */
#include <cups/cups.h>
#include <stdlib.h>
#include <string.h>

#define MAX_HANDLES 64
#define JOB_INFO_1_SIZE 64
static char *names[MAX_HANDLES];

/* name: the printer name in UTF-16 as on Windows, or in UTF-8 as Mono passes a Declare's string */
int OpenPrinterW(const unsigned char *name, void **printer, void *defaults)
{
    char buf[256];
    int i, n = 0, wide;
    (void)defaults;
    if (name == NULL || printer == NULL) return 0;
    wide = name[0] != 0 && name[1] == 0;
    for (i = 0; name[i] != 0 && n < (int)sizeof(buf) - 1; i += wide ? 2 : 1) buf[n++] = (char)name[i];
    buf[n] = 0;
    cups_dest_t *dests, *dest;
    int count = cupsGetDests(&dests);
    dest = cupsGetDest(buf, NULL, count, dests);
    int found = dest != NULL;
    cupsFreeDests(count, dests);
    if (!found) return 0;
    for (i = 0; i < MAX_HANDLES; i++) {
        if (names[i] == NULL) {
            names[i] = strdup(buf);
            *printer = (void *)(long)(i + 1);
            return 1;
        }
    }
    return 0;
}

/* Like Windows: with too small a buffer it fails and says how many bytes the jobs need, so a
 * caller passing cbBuf 0 learns whether any job is queued from pcbNeeded. */
int EnumJobsW(void *printer, int firstJob, int noJobs, int level, void *jobs, int cbBuf, int *pcbNeeded, int *pcReturned)
{
    cups_job_t *list;
    int count, wanted;
    long h = (long)printer;
    (void)level;
    if (h < 1 || h > MAX_HANDLES || names[h - 1] == NULL) return 0;
    count = cupsGetJobs(&list, names[h - 1], 0, CUPS_WHICHJOBS_ACTIVE);
    if (count < 0) count = 0;
    cupsFreeJobs(count, list);
    wanted = count - firstJob;
    if (wanted < 0) wanted = 0;
    if (wanted > noJobs) wanted = noJobs;
    if (pcbNeeded) *pcbNeeded = wanted * JOB_INFO_1_SIZE;
    if (pcReturned) *pcReturned = 0;
    if (cbBuf < wanted * JOB_INFO_1_SIZE) return 0;
    if (jobs && wanted > 0) memset(jobs, 0, (size_t)(wanted * JOB_INFO_1_SIZE));
    if (pcReturned) *pcReturned = wanted;
    return 1;
}

int ClosePrinter(void *printer)
{
    long h = (long)printer;
    if (h < 1 || h > MAX_HANDLES || names[h - 1] == NULL) return 0;
    free(names[h - 1]);
    names[h - 1] = NULL;
    return 1;
}

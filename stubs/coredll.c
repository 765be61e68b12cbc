/* Stand-in for the handheld's coredll.dll (Windows CE system library), for running Reset off the
 * device. It holds only the calls that Reset makes: GlobalMemoryStatus reports memory, and a
 * restart request through KernelIoControl is written as a line instead of restarting anything.
 * Settings: COREDLL_TOTALPHYS and COREDLL_AVAILPHYS (bytes; else this machine's memory) and
 * COREDLL_LOG (file that restart lines are appended to; else standard output). */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <sys/sysinfo.h>

#define IOCTL_HAL_REBOOT 0x0101003C

typedef struct {
    int32_t dwLength, dwMemoryLoad, dwTotalPhys, dwAvailPhys;
    int32_t dwTotalPageFile, dwAvailPageFile, dwTotalVirtual, dwAvailVirtual;
} MEMORYSTATUS;

static int clean_reboot = 0;

static int32_t held(const char *setting, unsigned long long machine)
{
    const char *text = getenv(setting);
    unsigned long long bytes = text ? strtoull(text, NULL, 10) : machine;
    return bytes > INT32_MAX ? INT32_MAX : (int32_t)bytes;
}

void GlobalMemoryStatus(MEMORYSTATUS *status)
{
    struct sysinfo info;
    sysinfo(&info);
    status->dwTotalPhys = held("COREDLL_TOTALPHYS", (unsigned long long)info.totalram * info.mem_unit);
    status->dwAvailPhys = held("COREDLL_AVAILPHYS", (unsigned long long)info.freeram * info.mem_unit);
}

void SetCleanRebootFlag(void)
{
    clean_reboot = 1;
}

int32_t KernelIoControl(int32_t code, void *in, int32_t in_size, void *out, int32_t out_size,
                        int32_t bytes_returned)
{
    const char *path = getenv("COREDLL_LOG");
    FILE *log;
    if (code != IOCTL_HAL_REBOOT)
        return 0;
    log = path ? fopen(path, "a") : stdout;
    if (log) {
        fprintf(log, "restart requested%s\n", clean_reboot ? ", clean boot" : "");
        if (path)
            fclose(log);
        else
            fflush(log);
    }
    clean_reboot = 0;
    return 1;
}

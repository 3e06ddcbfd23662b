/*
 * Stand-in for the Pocket PC's coredll.dll, which this machine lacks. It is not the device:
 * it serves the four calls that Module1 makes, so that the program runs here.
 *   SetSystemPowerState, PlaySound: print each call (to the file named by COREDLL_LOG, or to
 *     standard output) and succeed; nothing is switched off and no sound is played.
 *   GlobalMemoryStatus: this machine's memory, from /proc/meminfo.
 *   GetSystemPowerStatusEx2: the battery described by the key=value file named by
 *     COREDLL_BATTERY, read afresh at every call; with no such file the call fails.
 * Build: gcc -shared -fPIC -o stubs/libcoredll.so stubs/coredll.c
 */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

typedef struct {
    uint32_t dwLength, dwMemoryLoad, dwTotalPhys, dwAvailPhys;
    uint32_t dwTotalPageFile, dwAvailPageFile, dwTotalVirtual, dwAvailVirtual;
} MEMORYSTATUS;

typedef struct {
    uint8_t ACLineStatus, BatteryFlag, BatteryLifePercent, Reserved1;
    uint32_t BatteryLifeTime, BatteryFullLifeTime;
    uint8_t Reserved2, BackupBatteryFlag, BackupBatteryLifePercent, Reserved3;
    uint32_t BackupBatteryLifeTime, BackupBatteryFullLifeTime, BatteryVoltage;
    int32_t BatteryCurrent, BatteryAverageCurrent;
    uint32_t BatteryAverageInterval;
    int32_t BatterymAHourConsumed, BatteryTemperature;
    uint32_t BackupBatteryVoltage;
    uint8_t BatteryChemistry;
} SYSTEM_POWER_STATUS_EX2;

/* Prints one call as name(text, args)note, its UTF-16 text (or NULL) in plain ASCII. */
static void log_call(const char *call, const uint16_t *text, const char *args, const char *note)
{
    const char *path = getenv("COREDLL_LOG");
    FILE *out = path ? fopen(path, "a") : stdout;
    if (!out)
        return;
    fprintf(out, "%s(", call);
    if (!text)
        fputs("NULL", out);
    for (; text && *text; text++)
        fputc(*text < 128 ? *text : '?', out);
    fprintf(out, ", %s)%s\n", args, note);
    if (out == stdout)
        fflush(out);
    else
        fclose(out);
}

uint32_t SetSystemPowerState(const uint16_t *state, uint32_t flags, uint32_t options)
{
    char args[32];
    snprintf(args, sizeof args, "0x%x, 0x%x", flags, options);
    log_call("SetSystemPowerState", state, args, "");
    return 0; /* ERROR_SUCCESS */
}

int32_t PlaySound(const uint16_t *sound, void *module, uint32_t flags)
{
    char args[16];
    (void)module;
    snprintf(args, sizeof args, "0x%x", flags);
    log_call("PlaySound", sound, args, sound ? "" : " stops the sound");
    return 1;
}

static uint32_t dword(unsigned long long value)
{
    return value > UINT32_MAX ? UINT32_MAX : (uint32_t)value;
}

void GlobalMemoryStatus(MEMORYSTATUS *status)
{
    unsigned long long total = 0, avail = 0, kb;
    char key[64];
    FILE *in = fopen("/proc/meminfo", "r");
    while (in && fscanf(in, "%63[^:]: %llu kB\n", key, &kb) == 2) {
        if (!strcmp(key, "MemTotal")) total = kb * 1024;
        if (!strcmp(key, "MemAvailable")) avail = kb * 1024;
    }
    if (in)
        fclose(in);
    status->dwMemoryLoad = total ? (uint32_t)((total - avail) * 100 / total) : 0;
    status->dwTotalPhys = dword(total);
    status->dwAvailPhys = dword(avail);
}

uint32_t GetSystemPowerStatusEx2(SYSTEM_POWER_STATUS_EX2 *status, uint32_t length, int32_t update)
{
    SYSTEM_POWER_STATUS_EX2 read = {0};
    const char *path = getenv("COREDLL_BATTERY");
    FILE *in = path ? fopen(path, "r") : NULL;
    char key[64];
    long long value;
    (void)update; /* every call reads the file afresh */
    if (!in)
        return 0;
    while (fscanf(in, " %63[^=]=%lld", key, &value) == 2) {
        if (!strcmp(key, "ACLineStatus")) read.ACLineStatus = (uint8_t)value;
        if (!strcmp(key, "BatteryFlag")) read.BatteryFlag = (uint8_t)value;
        if (!strcmp(key, "BatteryLifePercent")) read.BatteryLifePercent = (uint8_t)value;
        if (!strcmp(key, "BatteryLifeTime")) read.BatteryLifeTime = (uint32_t)value;
        if (!strcmp(key, "BatteryCurrent")) read.BatteryCurrent = (int32_t)value;
        if (!strcmp(key, "BatteryTemperature")) read.BatteryTemperature = (int32_t)value;
    }
    fclose(in);
    if (length > sizeof read)
        length = sizeof read;
    memcpy(status, &read, length);
    return length;
}

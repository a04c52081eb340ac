/* Stand-in for the Windows kernel32 library: GlobalMemoryStatusEx alone, read from Linux's
 * /proc/meminfo under the folder that STUBS_ROOT names (default /). */
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

typedef struct {
	uint32_t dwLength;
	uint32_t dwMemoryLoad;
	uint64_t ullTotalPhys;
	uint64_t ullAvailPhys;
	uint64_t ullTotalPageFile;
	uint64_t ullAvailPageFile;
	uint64_t ullTotalVirtual;
	uint64_t ullAvailVirtual;
	uint64_t ullAvailExtendedVirtual;
} MEMORYSTATUSEX;

int GlobalMemoryStatusEx(MEMORYSTATUSEX *status)
{
	const char *root = getenv("STUBS_ROOT");
	char path[4096], line[256], key[64];
	unsigned long long kb, total = 0, avail = 0, swapTotal = 0, swapFree = 0;
	FILE *f;

	snprintf(path, sizeof path, "%s/proc/meminfo", root && *root ? root : "");
	f = fopen(path, "r");
	if (!f)
		return 0;
	while (fgets(line, sizeof line, f)) {
		if (sscanf(line, "%63[^:]: %llu", key, &kb) != 2)
			continue;
		if (!strcmp(key, "MemTotal"))
			total = kb * 1024;
		else if (!strcmp(key, "MemAvailable"))
			avail = kb * 1024;
		else if (!strcmp(key, "SwapTotal"))
			swapTotal = kb * 1024;
		else if (!strcmp(key, "SwapFree"))
			swapFree = kb * 1024;
	}
	fclose(f);

	status->ullTotalPhys = total;
	status->ullAvailPhys = avail;
	/* The commit limit, as Windows gives it, is physical memory plus swap. */
	status->ullTotalPageFile = total + swapTotal;
	status->ullAvailPageFile = avail + swapFree;
	status->dwMemoryLoad = total ? (uint32_t)((total - avail) * 100 / total) : 0;
	return 1;
}

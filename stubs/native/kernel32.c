/* Stand-in for GetTickCount of the Windows library kernel32, which Mono can't load here.
   Like the Windows call it returns an unsigned 32-bit count of milliseconds, here from a
   monotonic clock, which wraps to zero about every 49.7 days. */
#include <stdint.h>
#include <time.h>

uint32_t GetTickCount(void)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    return (uint32_t)((uint64_t)now.tv_sec * 1000 + now.tv_nsec / 1000000);
}

/* Stand-in for GetTickCount of the Windows library kernel32, which Mono can't load here.
   The program declares it to return Long (64 bits): milliseconds from a monotonic clock. */
#include <stdint.h>
#include <time.h>

int64_t GetTickCount(void)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    return (int64_t)now.tv_sec * 1000 + now.tv_nsec / 1000000;
}

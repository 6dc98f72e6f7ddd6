/* Stand-in for kernel32's GetTickCount, which Mono cannot load here: the milliseconds of a
   monotonic clock, as UsbGPIOM's waits and time-outs read them. */
#include <time.h>

unsigned int GetTickCount(void)
{
    struct timespec t;
    clock_gettime(CLOCK_MONOTONIC, &t);
    return (unsigned int)(t.tv_sec * 1000 + t.tv_nsec / 1000000);
}

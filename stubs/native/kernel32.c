/* STAND-IN for the two Windows kernel32 timer calls that Delay_Between_Char uses:
   QueryPerformanceCounter / QueryPerformanceFrequency, on clock_gettime (nanoseconds). */
#include <stdint.h>
#include <time.h>

int QueryPerformanceCounter(int64_t *count)
{
    struct timespec ts;
    clock_gettime(CLOCK_MONOTONIC, &ts);
    *count = (int64_t)ts.tv_sec * 1000000000 + ts.tv_nsec;
    return 1;
}

int QueryPerformanceFrequency(int64_t *freq)
{
    *freq = 1000000000;
    return 1;
}

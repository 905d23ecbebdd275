/* Stand-in for kernel32's GetTickCount on Linux, where Windows DLLs are not to be had: Mono finds
 * this as libkernel32.so beside VFD.exe for Module1's Declare. Milliseconds of a monotonic clock. */
#include <time.h>

int GetTickCount(void)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    return (int)(now.tv_sec * 1000 + now.tv_nsec / 1000000);
}

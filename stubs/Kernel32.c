/*
 * Stand-in for the Windows DLL Kernel32, which does not exist under Mono on Linux. It exports the
 * one function the program imports from it, GetTickCount, as Form1.vb declares it: no argument,
 * a 64-bit Long back, counting milliseconds. The count comes from the monotonic clock, so it
 * never steps back when the wall clock is set. The build makes libKernel32.so beside EvsaVel.exe,
 * where Mono looks for it.
 */
#include <stdint.h>
#include <time.h>

int64_t GetTickCount(void)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    return (int64_t)now.tv_sec * 1000 + now.tv_nsec / 1000000;
}

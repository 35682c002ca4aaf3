/*
 * Stand-in for the Windows DLL Kernel32, which does not exist under Mono on Linux. It exports the
 * one function the program imports from it, GetTickCount, as Form1.vb declares it: no argument,
 * a 32-bit unsigned count of milliseconds back, which wraps like the Windows one. The count comes
 * from the monotonic clock, so it never steps back when the wall clock is set. The build makes
 * libKernel32.so beside EvsaVel.exe, where Mono looks for it.
 */
#include <stdint.h>
#include <time.h>

uint32_t GetTickCount(void)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    return (uint32_t)((uint64_t)now.tv_sec * 1000 + now.tv_nsec / 1000000);
}

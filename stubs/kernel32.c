/* Stand-in for the Windows kernel32 process calls under Mono on Linux (libkernel32.so).
 * A process handle is the process id; memory is read and written through /proc/<pid>/mem,
 * which needs the rights that ptrace gives (the same user, or root). */
#define _GNU_SOURCE
#include <fcntl.h>
#include <stdio.h>
#include <unistd.h>

static int mem_file(int pid, int flags)
{
    char path[64];
    snprintf(path, sizeof path, "/proc/%d/mem", pid);
    return open(path, flags);
}

int OpenProcess(int desired, int inherit, int pid)
{
    char path[64];
    (void)desired; (void)inherit;
    snprintf(path, sizeof path, "/proc/%d", pid);
    return pid > 0 && access(path, F_OK) == 0 ? pid : 0;
}

int CloseHandle(int handle) { return handle != 0; }

int ReadProcessMemory(int handle, unsigned int address, void *buffer, int size, int *done)
{
    int fd = mem_file(handle, O_RDONLY), n = -1;
    if (fd >= 0) { n = (int)pread(fd, buffer, (size_t)size, (off_t)address); close(fd); }
    if (done) *done = n > 0 ? n : 0;
    return n == size;
}

int WriteProcessMemory(int handle, unsigned int address, const void *buffer, int size, int *done)
{
    int fd = mem_file(handle, O_RDWR), n = -1;
    if (fd >= 0) { n = (int)pwrite(fd, buffer, (size_t)size, (off_t)address); close(fd); }
    if (done) *done = n > 0 ? n : 0;
    return n == size;
}

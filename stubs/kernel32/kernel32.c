/* Stand-in for Windows' kernel32.dll, which Linux does not have: OpenThread, SuspendThread,
 * ResumeThread and CloseHandle alone, as ProcessSuspend calls them. A handle is the Linux thread
 * id. SuspendThread stops the thread with SIGSTOP, which on Linux stops its whole process. As on
 * Windows, the suspend count belongs to the thread, not to the caller, so it is kept in a file that
 * every process sees. */
#include <signal.h>
#include <stdint.h>
#include <stdio.h>
#include <unistd.h>

static int thread_exists(uintptr_t tid)
{
    char path[64];
    snprintf(path, sizeof path, "/proc/%lu", (unsigned long)tid);
    return tid > 0 && access(path, F_OK) == 0;
}

/* Finds the file that holds a thread's suspend count (no file means zero) and reads the count;
 * gives 0 for a thread that does not exist. */
static int find_count(void *thread, char *path, size_t size, unsigned int *count)
{
    FILE *f;
    if (!thread_exists((uintptr_t)thread))
        return 0;
    snprintf(path, size, "/tmp/kernel32-suspend-count.%lu", (unsigned long)(uintptr_t)thread);
    *count = 0;
    f = fopen(path, "r");
    if (f) {
        if (fscanf(f, "%u", count) != 1)
            *count = 0;
        fclose(f);
    }
    return 1;
}

static void write_count(const char *path, unsigned int count)
{
    FILE *f;
    if (count == 0) {
        unlink(path);
        return;
    }
    f = fopen(path, "w");
    if (f) {
        fprintf(f, "%u\n", count);
        fclose(f);
    }
}

void *OpenThread(unsigned int desired_access, int inherit_handle, unsigned int thread_id)
{
    (void)desired_access;
    (void)inherit_handle;
    return thread_exists(thread_id) ? (void *)(uintptr_t)thread_id : 0;
}

unsigned int SuspendThread(void *thread)
{
    char path[64];
    unsigned int count;
    if (!find_count(thread, path, sizeof path, &count))
        return (unsigned int)-1;
    write_count(path, count + 1);
    kill((pid_t)(uintptr_t)thread, SIGSTOP);
    return count;
}

unsigned int ResumeThread(void *thread)
{
    char path[64];
    unsigned int count;
    if (!find_count(thread, path, sizeof path, &count))
        return (unsigned int)-1;
    if (count > 0) {
        write_count(path, count - 1);
        if (count == 1)
            kill((pid_t)(uintptr_t)thread, SIGCONT);
    }
    return count;
}

/* A handle is only the thread id, so there is nothing to release. */
int CloseHandle(void *handle)
{
    (void)handle;
    return 1;
}

/* Stand-in for the three calls of kernel32.dll (Windows only) that WinGaia's licence check FrmCheck
 * makes in its Load: CreateMutexA, GetWindowsDirectoryA and GetVolumeInformationA (Diskinfo).
 * - CreateMutexA: a mutex of this process, one per name (the same name gives the same handle).
 * - GetWindowsDirectoryA: /etc, the folder of this machine's own system-wide settings.
 * - GetVolumeInformationA: the volume of the path asked ("C:\" and any other drive root is this
 *   machine's root, /); its serial is the file system id that statfs reads off that disk (the two
 *   32-bit halves of f_fsid folded by xor; on ext4 it comes from the file system's UUID).
 * Built as stubs/kernel32.so, whose soname is kernel32, so that Mono's DllImport of "kernel32"
 * finds it once LD_PRELOAD has loaded it beside stubs/ptyshim.so (see test.sh). */
#include <pthread.h>
#include <string.h>
#include <sys/statfs.h>

#define MUTEXES 16
static char names[MUTEXES][260];
static pthread_mutex_t mutexes[MUTEXES];
static int count;
static pthread_mutex_t table = PTHREAD_MUTEX_INITIALIZER;

int CreateMutexA(int attributes, int initial_owner, const char *name)
{
    int handle = 0, i;
    (void)attributes;
    pthread_mutex_lock(&table);
    for (i = 0; i < count && !handle; i++)
        if (name && strcmp(names[i], name) == 0)
            handle = i + 1;
    if (!handle && count < MUTEXES) {
        strncpy(names[count], name ? name : "", sizeof names[count] - 1);
        pthread_mutex_init(&mutexes[count], NULL);
        handle = ++count;
    }
    pthread_mutex_unlock(&table);
    if (handle && initial_owner)
        pthread_mutex_trylock(&mutexes[handle - 1]);
    return handle;
}

/* Returns the length of the path, or the size needed (with its NUL) when the buffer is too small. */
unsigned GetWindowsDirectoryA(char *buffer, unsigned size)
{
    const char *dir = "/etc";
    if (size <= strlen(dir))
        return strlen(dir) + 1;
    strcpy(buffer, dir);
    return strlen(dir);
}

int GetVolumeInformationA(const char *root, char *volume_name, unsigned volume_name_size,
                          unsigned *serial, unsigned *max_component, unsigned *flags,
                          char *fs_name, unsigned fs_name_size)
{
    struct statfs fs;
    if (!root || (root[0] && root[1] == ':'))
        root = "/";
    if (statfs(root, &fs) != 0)
        return 0;
    if (serial)
        *serial = (unsigned)fs.f_fsid.__val[0] ^ (unsigned)fs.f_fsid.__val[1];
    if (max_component)
        *max_component = fs.f_namelen;
    if (flags)
        *flags = 3; /* FILE_CASE_SENSITIVE_SEARCH | FILE_CASE_PRESERVED_NAMES */
    if (volume_name && volume_name_size)
        volume_name[0] = 0;
    if (fs_name && fs_name_size)
        fs_name[0] = 0;
    return 1;
}

/* Stand-in (stubs/) for the registry calls of Advapi32.dll that GetUSBT makes (the FTDI USB port
   lookup of 006, joined by 005 and 003): RegOpenKeyExA, RegQueryValueExA, RegEnumKeyExA,
   RegQueryInfoKeyA, RegCloseKey. Built as libAdvapi32.so beside the exe (Advapi32.targets), where
   Mono looks for "Advapi32.dll".
   The registry is the folder "registry" in the working folder: a key is a folder, e.g.
   registry/HKEY_LOCAL_MACHINE/SYSTEM/CurrentControlSet/Services/FTSER2K/Enum, and a value is a file
   in it whose text is the value (REG_SZ; one trailing newline is dropped). With no such folder every
   key is missing (ERROR_FILE_NOT_FOUND), as on a PC without the FTDI driver. Handles are 32-bit. */
#include <dirent.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>

#define ERROR_FILE_NOT_FOUND 2
#define ERROR_INVALID_HANDLE 6
#define ERROR_OUTOFMEMORY 14
#define ERROR_MORE_DATA 234
#define ERROR_NO_MORE_ITEMS 259

static char *keys[256];

static const char *key_path(int h)
{
    switch ((unsigned)h) {
    case 0x80000000u: return "registry/HKEY_CLASSES_ROOT";
    case 0x80000001u: return "registry/HKEY_CURRENT_USER";
    case 0x80000002u: return "registry/HKEY_LOCAL_MACHINE";
    case 0x80000003u: return "registry/HKEY_USERS";
    case 0x80000006u: return "registry/HKEY_DYN_DATA";
    }
    return h > 0 && h < 256 ? keys[h] : NULL;
}

static int is_dir(const char *p)
{
    struct stat st;
    return stat(p, &st) == 0 && S_ISDIR(st.st_mode);
}

static int dir_entry(const struct dirent *e) { return e->d_name[0] != '.'; }

/* The sub-folders (want_dirs) or the value files of a key, sorted by name. */
static int list(const char *key, int want_dirs, char ***names)
{
    struct dirent **all;
    int n = scandir(key, &all, dir_entry, alphasort), k = 0;
    *names = NULL;
    if (n < 0) return 0;
    *names = calloc(n + 1, sizeof(char *));
    for (int i = 0; i < n; i++) {
        char p[4096];
        snprintf(p, sizeof p, "%s/%s", key, all[i]->d_name);
        if (is_dir(p) == want_dirs) (*names)[k++] = strdup(all[i]->d_name);
        free(all[i]);
    }
    free(all);
    return k;
}

static void free_list(char **names)
{
    for (int i = 0; names && names[i]; i++) free(names[i]);
    free(names);
}

int RegOpenKeyExA(int hKey, const char *lpSubKey, int ulOptions, int samDesired, int *phkResult)
{
    const char *base = key_path(hKey);
    char p[4096];
    if (!base) return ERROR_INVALID_HANDLE;
    snprintf(p, sizeof p, "%s/%s", base, lpSubKey ? lpSubKey : "");
    for (char *c = p; *c; c++) if (*c == '\\') *c = '/';
    while (strlen(p) > 1 && p[strlen(p) - 1] == '/') p[strlen(p) - 1] = 0;
    if (!is_dir(p)) return ERROR_FILE_NOT_FOUND;
    for (int i = 1; i < 256; i++)
        if (!keys[i]) {
            keys[i] = strdup(p);
            *phkResult = i;
            return 0;
        }
    return ERROR_OUTOFMEMORY;
}

int RegCloseKey(int hKey)
{
    if (hKey <= 0 || hKey >= 256 || !keys[hKey]) return ERROR_INVALID_HANDLE;
    free(keys[hKey]);
    keys[hKey] = NULL;
    return 0;
}

int RegQueryValueExA(int hKey, const char *lpValueName, int lpReserved, int *lpType, char *lpData, int *lpcbData)
{
    const char *key = key_path(hKey);
    char p[4096], text[4096];
    if (!key) return ERROR_INVALID_HANDLE;
    snprintf(p, sizeof p, "%s/%s", key, lpValueName && *lpValueName ? lpValueName : "(default)");
    FILE *f = fopen(p, "rb");
    if (!f) return ERROR_FILE_NOT_FOUND;
    int n = (int)fread(text, 1, sizeof text - 1, f);
    fclose(f);
    if (n > 0 && text[n - 1] == '\n') n--;
    text[n] = 0;
    if (lpType) *lpType = 1; /* REG_SZ */
    if (lpData && lpcbData && *lpcbData < n + 1) {
        *lpcbData = n + 1;
        return ERROR_MORE_DATA;
    }
    if (lpData) memcpy(lpData, text, n + 1);
    if (lpcbData) *lpcbData = n + 1;
    return 0;
}

int RegEnumKeyExA(int hKey, int dwIndex, char *lpName, int *lpcbName, int *lpReserved, char *lpClass, int *lpcbClass, void *lpftLastWriteTime)
{
    const char *key = key_path(hKey);
    char **names;
    if (!key) return ERROR_INVALID_HANDLE;
    int n = list(key, 1, &names), r = ERROR_NO_MORE_ITEMS;
    if (dwIndex >= 0 && dwIndex < n) {
        int len = (int)strlen(names[dwIndex]);
        r = ERROR_MORE_DATA;
        if (lpName && lpcbName && *lpcbName > len) {
            memcpy(lpName, names[dwIndex], len + 1);
            r = 0;
        }
        if (lpcbName) *lpcbName = len;
        if (lpcbClass) *lpcbClass = 0;
    }
    free_list(names);
    return r;
}

int RegQueryInfoKeyA(int hKey, char *lpClass, int *lpcbClass, int *lpReserved, int *lpcSubKeys, int *lpcbMaxSubKeyLen, int *lpcbMaxClassLen, int *lpcValues, int *lpcbMaxValueNameLen, int *lpcbMaxValueLen, int *lpcbSecurityDescriptor, void *lpftLastWriteTime)
{
    const char *key = key_path(hKey);
    char **subs, **values;
    if (!key) return ERROR_INVALID_HANDLE;
    int ns = list(key, 1, &subs), nv = list(key, 0, &values), ms = 0, mv = 0;
    for (int i = 0; i < ns; i++) if ((int)strlen(subs[i]) > ms) ms = (int)strlen(subs[i]);
    for (int i = 0; i < nv; i++) if ((int)strlen(values[i]) > mv) mv = (int)strlen(values[i]);
    if (lpcbClass) *lpcbClass = 0;
    if (lpcSubKeys) *lpcSubKeys = ns;
    if (lpcbMaxSubKeyLen) *lpcbMaxSubKeyLen = ms;
    if (lpcbMaxClassLen) *lpcbMaxClassLen = 0;
    if (lpcValues) *lpcValues = nv;
    if (lpcbMaxValueNameLen) *lpcbMaxValueNameLen = mv;
    if (lpcbMaxValueLen) *lpcbMaxValueLen = 4096;
    if (lpcbSecurityDescriptor) *lpcbSecurityDescriptor = 0;
    free_list(subs);
    free_list(values);
    return 0;
}

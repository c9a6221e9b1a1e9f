/* Stand-in for the registry calls of Advapi32.dll (Windows only), which GetUSBT (005-010) uses to
 * find the COM port of an FTDI USB adapter. This machine has no Windows registry, so it is a
 * registry that holds no key: every open and query answers ERROR_FILE_NOT_FOUND, enumerations
 * ERROR_NO_MORE_ITEMS, and GetUSB returns "" as on a PC with no such adapter.
 * It is built into stubs/ptyshim.so, whose soname is Advapi32.dll, so that Mono's DllImport of
 * "Advapi32.dll" finds it once LD_PRELOAD has loaded it (see test.sh). */
#define ERROR_FILE_NOT_FOUND 2
#define ERROR_NO_MORE_ITEMS 259

int RegOpenKeyExA(int key, const char *sub_key, int options, int sam, int *result)
{
    (void)key; (void)sub_key; (void)options; (void)sam;
    if (result)
        *result = 0;
    return ERROR_FILE_NOT_FOUND;
}

int RegQueryValueExA(int key, const char *name, int reserved, int *type, char *data, int *size)
{
    (void)key; (void)name; (void)reserved; (void)type; (void)data; (void)size;
    return ERROR_FILE_NOT_FOUND;
}

int RegQueryInfoKeyA(int key)
{
    (void)key;
    return ERROR_FILE_NOT_FOUND;
}

int RegEnumKeyExA(int key)
{
    (void)key;
    return ERROR_NO_MORE_ITEMS;
}

int RegCloseKey(int key)
{
    (void)key;
    return 0;
}

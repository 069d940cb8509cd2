/*
 * Stand-in for Plugins\x64\fentaToUtil.DLL, the fentaTo Windows file library for device paths,
 * which cannot be had here. Only the three functions that fentaTo's VB declarations call
 * (Declare Unicode: UTF-16 strings, BOOL results). No path is taken for a device path, status
 * is read from the real file with stat(), and the folder dialog returns the folder it is given.
 * Built with gcc into Plugins/x64/libfentaToUtil.so (see fentaToUtil.targets and the dllmap in
 * QUABERA.x64.exe.config).
 */
#include <stdint.h>
#include <string.h>
#include <sys/stat.h>

typedef uint16_t WCHAR;

typedef struct {
    uint32_t dwLowDateTime, dwHighDateTime;
} FILETIME;

typedef struct {
    uint32_t dwFileAttributes;
    FILETIME ftCreationTime, ftLastAccessTime, ftLastWriteTime;
    uint32_t nFileSizeHigh, nFileSizeLow;
    uint32_t dwReserved0, dwReserved1;
    WCHAR cFileName[260];
    WCHAR cAlternateFileName[14];
} WIN32_FIND_DATAW;

/* UTF-16 to a UTF-8 path for stat(); a backslash becomes a slash. */
static int to_utf8(const WCHAR *s, char *out, size_t size)
{
    size_t n = 0;
    for (; s && *s; s++) {
        uint32_t c = *s;
        if (c >= 0xD800 && c < 0xDC00 && s[1] >= 0xDC00 && s[1] < 0xE000)
            c = 0x10000 + ((c - 0xD800) << 10) + (*++s - 0xDC00);
        if (n + 5 > size)
            return 0;
        if (c == '\\')
            out[n++] = '/';
        else if (c < 0x80)
            out[n++] = (char)c;
        else if (c < 0x800) {
            out[n++] = (char)(0xC0 | c >> 6);
            out[n++] = (char)(0x80 | (c & 0x3F));
        } else if (c < 0x10000) {
            out[n++] = (char)(0xE0 | c >> 12);
            out[n++] = (char)(0x80 | (c >> 6 & 0x3F));
            out[n++] = (char)(0x80 | (c & 0x3F));
        } else {
            out[n++] = (char)(0xF0 | c >> 18);
            out[n++] = (char)(0x80 | (c >> 12 & 0x3F));
            out[n++] = (char)(0x80 | (c >> 6 & 0x3F));
            out[n++] = (char)(0x80 | (c & 0x3F));
        }
    }
    out[n] = 0;
    return n > 0;
}

/* Unix time to FILETIME (100 ns ticks since 1601-01-01 UTC). */
static FILETIME to_filetime(struct timespec t)
{
    uint64_t v = ((uint64_t)t.tv_sec + 11644473600ULL) * 10000000ULL + (uint64_t)t.tv_nsec / 100;
    FILETIME ft = { (uint32_t)v, (uint32_t)(v >> 32) };
    return ft;
}

int FentaToCheckDevicePathName(const WCHAR *path_name)
{
    (void)path_name;
    return 0;
}

int FentaToGetStatus(const WCHAR *path_name, WIN32_FIND_DATAW *find_data)
{
    char path[4096];
    struct stat st;
    const WCHAR *name = path_name;
    size_t i;

    if (!to_utf8(path_name, path, sizeof path) || stat(path, &st) != 0)
        return 0;
    memset(find_data, 0, sizeof *find_data);
    if (S_ISDIR(st.st_mode))
        find_data->dwFileAttributes = 0x10;             /* FILE_ATTRIBUTE_DIRECTORY */
    else
        find_data->dwFileAttributes = 0x80;             /* FILE_ATTRIBUTE_NORMAL */
    if (!(st.st_mode & S_IWUSR))
        find_data->dwFileAttributes |= 0x1;             /* FILE_ATTRIBUTE_READONLY */
    find_data->ftCreationTime = to_filetime(st.st_ctim); /* Unix keeps no creation time */
    find_data->ftLastAccessTime = to_filetime(st.st_atim);
    find_data->ftLastWriteTime = to_filetime(st.st_mtim);
    find_data->nFileSizeHigh = (uint32_t)((uint64_t)st.st_size >> 32);
    find_data->nFileSizeLow = (uint32_t)st.st_size;
    for (i = 0; path_name[i]; i++)
        if (path_name[i] == '/' || path_name[i] == '\\')
            name = path_name + i + 1;
    for (i = 0; i < 259 && name[i]; i++)
        find_data->cFileName[i] = name[i];
    return 1;
}

int FentaToOpenFolderDialog(void *wnd, const WCHAR *title, const WCHAR *folder, WCHAR *filename,
                            int32_t length, int32_t flag)
{
    int32_t i;

    (void)wnd; (void)title; (void)flag;
    if (!folder || !*folder)
        return 0;
    for (i = 0; folder[i]; i++)
        if (i + 1 >= length)
            return 0;
    memcpy(filename, folder, (size_t)(i + 1) * sizeof(WCHAR));
    return 1;
}

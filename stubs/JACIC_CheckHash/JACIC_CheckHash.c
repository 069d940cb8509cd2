/*
 * Stand-in for Plugins\JACIC_CheckHash.dll, JACIC's tamper check for site photos, which cannot
 * be had here. It does NOT check the hash: it only reads the file it is given and answers with
 * the library's result codes: 1 (OK) for a readable file with content, -101 for no name, -201
 * for a missing file, -203 for a file that cannot be read, -204 for an empty file.
 * The path comes as an ANSI string (UTF-8 under Mono); a backslash is taken for a slash.
 * Built with gcc into Plugins/libJACIC_CheckHash.so (see JACIC_CheckHash.targets and the dllmap
 * in QUABERA.x64.exe.config).
 */
#include <stdio.h>
#include <string.h>
#include <sys/stat.h>

int JACIC_CheckHashValue(const char *checkFile)
{
    char path[4096];
    struct stat st;
    FILE *fp;
    int c, err;
    size_t i;

    if (!checkFile || !*checkFile || strlen(checkFile) >= sizeof path)
        return -101;
    for (i = 0; checkFile[i]; i++)
        path[i] = checkFile[i] == '\\' ? '/' : checkFile[i];
    path[i] = 0;
    if (stat(path, &st) != 0)
        return -201;
    fp = fopen(path, "rb");
    if (!fp)
        return -203;
    c = fgetc(fp);
    err = ferror(fp);
    fclose(fp);
    if (err)
        return -203;
    return c == EOF ? -204 : 1;
}

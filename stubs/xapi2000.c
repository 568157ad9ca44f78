/*
 * Stand-in for the native XAPI2000.DLL (a Windows DLL that can't be had here). It holds only the
 * native members the program reaches: StrCount, DirCreate, HiResTimer_Start and
 * HiResTimer_GetElapsedTime, and FileExists, which GetMP3TagData asks before it reads a tag,
 * taking their arguments as XAPI2000.vb's Declares pass them (ANSI strings, Integer, Boolean as a
 * 4-byte BOOL). Built by Jallaren.vbproj with gcc into the file name XAPI2000.DLL beside
 * Jallaren.exe, where Mono finds it.
 */
#include <errno.h>
#include <string.h>
#include <sys/stat.h>
#include <time.h>

/* How many times CntStr occurs in S. Matches may overlap: the engine counts dash-delimited runs
 * such as "-1-" in "-1-1-", where neighbouring runs share their dash, and each run counts. */
int StrCount(const char *S, const char *CntStr)
{
    int count = 0;
    size_t n;
    const char *p;
    if (S == NULL || CntStr == NULL || (n = strlen(CntStr)) == 0)
        return 0;
    for (p = strstr(S, CntStr); p != NULL; p = strstr(p + 1, CntStr))
        count++;
    return count;
}

static int is_dir(const char *path)
{
    struct stat st;
    return stat(path, &st) == 0 && S_ISDIR(st.st_mode);
}

/* Copies name into path (4096 bytes) with backslashes as slashes, as the program writes its paths
 * with them; gives the length, or 0 when name is empty or too long. */
static size_t to_path(const char *name, char *path)
{
    size_t i, n;
    if (name == NULL || (n = strlen(name)) == 0 || n >= 4096)
        return 0;
    for (i = 0; i <= n; i++)
        path[i] = name[i] == '\\' ? '/' : name[i];
    return n;
}

/* Creates the folder and its parents; true when it exists afterwards. */
int DirCreate(const char *Directory)
{
    char path[4096];
    size_t i, n;
    if ((n = to_path(Directory, path)) == 0)
        return 0;
    for (i = 1; i < n; i++) {
        if (path[i] == '/') {
            path[i] = '\0';
            if (mkdir(path, 0777) != 0 && errno != EEXIST) { path[i] = '/'; break; }
            path[i] = '/';
        }
    }
    mkdir(path, 0777);
    return is_dir(path);
}

/* True when FName names an existing file, not a folder. */
int FileExists(const char *FName)
{
    char path[4096];
    struct stat st;
    return to_path(FName, path) != 0 && stat(path, &st) == 0 && S_ISREG(st.st_mode);
}

static struct timespec started;

void HiResTimer_Start(void)
{
    clock_gettime(CLOCK_MONOTONIC, &started);
}

/* Milliseconds since HiResTimer_Start. */
int HiResTimer_GetElapsedTime(void)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    return (int)((now.tv_sec - started.tv_sec) * 1000 + (now.tv_nsec - started.tv_nsec) / 1000000);
}

/*
 * Stand-in for the Windows CE system library coredll.dll, so that the launcher can run
 * under Mono on Linux. Only the calls the launcher makes are here.
 *
 * CreateProcess starts the given program as a new process with the whole command line as its
 * one argument, as a Windows CE program gets it. The registry calls read a registry kept as a
 * folder tree: $COREDLL_REGISTRY/HKEY_LOCAL_MACHINE/<key>/<value>, one folder a key, one file
 * a value, the file's bytes the value's data.
 */
#include <errno.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <sys/wait.h>
#include <unistd.h>

#define ERROR_FILE_NOT_FOUND 2
#define ERROR_INVALID_HANDLE 6
#define ERROR_MORE_DATA 234
#define REG_BINARY 3
#define MAX_KEYS 64

static char *open_keys[MAX_KEYS];

int CreateProcess(const char *image, const char *cmdline, void *process_attributes,
                  void *thread_attributes, int inherit_handles, int creation_flags,
                  void *environment, void *current_dir, void *startup_info, void *process_info)
{
    pid_t child;

    if (access(image, X_OK) != 0) {
        errno = ERROR_FILE_NOT_FOUND;
        return 0;
    }
    /* The child starts the program and leaves at once, so that no zombie is left behind. */
    child = fork();
    if (child < 0)
        return 0;
    if (child == 0) {
        if (fork() == 0) {
            execl(image, image, cmdline ? cmdline : "", (char *)NULL);
            _exit(127);
        }
        _exit(0);
    }
    waitpid(child, NULL, 0);
    return 1;
}

/* The folder of a root key or of a key opened before; NULL for an unknown handle. */
static const char *key_path(int key, char *buffer, size_t size)
{
    static const char *roots[] = {"HKEY_CLASSES_ROOT", "HKEY_CURRENT_USER",
                                  "HKEY_LOCAL_MACHINE", "HKEY_USERS"};
    const char *registry = getenv("COREDLL_REGISTRY");
    unsigned int root = (unsigned int)key - 0x80000000u;

    if (root < 4 && registry) {
        snprintf(buffer, size, "%s/%s", registry, roots[root]);
        return buffer;
    }
    if (key > 0 && key <= MAX_KEYS)
        return open_keys[key - 1];
    return NULL;
}

int RegOpenKeyEx(int key, const char *sub_key, int options, int sam_desired, int *result)
{
    char base[4096], path[4096];
    const char *parent = key_path(key, base, sizeof base);
    struct stat info;
    char *c;
    int slot;

    if (!parent)
        return ERROR_FILE_NOT_FOUND;
    snprintf(path, sizeof path, "%s/%s", parent, sub_key ? sub_key : "");
    for (c = path; *c; c++)
        if (*c == '\\')
            *c = '/';
    if (stat(path, &info) != 0 || !S_ISDIR(info.st_mode))
        return ERROR_FILE_NOT_FOUND;
    for (slot = 0; slot < MAX_KEYS; slot++) {
        if (!open_keys[slot]) {
            open_keys[slot] = strdup(path);
            *result = slot + 1;
            return 0;
        }
    }
    return ERROR_INVALID_HANDLE;
}

int RegQueryValueEx(int key, const char *value_name, int reserved, int *type,
                    unsigned char *data, int *data_size)
{
    char base[4096], path[4096];
    const char *folder = key_path(key, base, sizeof base);
    FILE *file;
    long size;

    if (!folder)
        return ERROR_INVALID_HANDLE;
    snprintf(path, sizeof path, "%s/%s", folder, value_name ? value_name : "");
    file = fopen(path, "rb");
    if (!file)
        return ERROR_FILE_NOT_FOUND;
    fseek(file, 0, SEEK_END);
    size = ftell(file);
    rewind(file);
    if (type)
        *type = REG_BINARY;
    if (data && *data_size < size) {
        *data_size = (int)size;
        fclose(file);
        return ERROR_MORE_DATA;
    }
    if (data)
        size = (long)fread(data, 1, (size_t)size, file);
    *data_size = (int)size;
    fclose(file);
    return 0;
}

int RegCloseKey(int key)
{
    if (key <= 0 || key > MAX_KEYS || !open_keys[key - 1])
        return ERROR_INVALID_HANDLE;
    free(open_keys[key - 1]);
    open_keys[key - 1] = NULL;
    return 0;
}

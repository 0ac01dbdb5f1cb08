/* Stand-in for shell32.dll, built as libshell32.so beside the program. Replaces ShellExecuteA
 * (Declare in modGlobal.vb): hands the file or address to xdg-open without waiting. Returns 42
 * when started, SE_ERR_FNF (2) for a missing file, SE_ERR_NOASSOC (31) when xdg-open is absent.
 * Addresses (scheme://, mailto:, www.) pass unchanged (www. gets http://); in file paths
 * backslashes become slashes. Verb, parameters, folder and show mode are ignored. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>
#include <fcntl.h>
#include <sys/wait.h>

#define SE_ERR_FNF 2
#define SE_ERR_NOASSOC 31
#define STARTED 42

static int in_path(const char *prog) {
    const char *path = getenv("PATH");
    char buf[4096];
    while (path && *path) {
        size_t n = strcspn(path, ":");
        if (n > 0 && n + strlen(prog) + 2 < sizeof buf) {
            snprintf(buf, sizeof buf, "%.*s/%s", (int)n, path, prog);
            if (access(buf, X_OK) == 0) return 1;
        }
        path += n + (path[n] == ':');
    }
    return 0;
}

int ShellExecuteA(int hwnd, const char *verb, const char *file, const char *params, const char *dir, int show) {
    char *target, *p;
    pid_t pid;
    int fd;
    (void)hwnd; (void)verb; (void)params; (void)dir; (void)show;
    if (!file || !*file) return SE_ERR_FNF;
    if (strstr(file, "://") || strncmp(file, "mailto:", 7) == 0) target = strdup(file);
    else if (strncmp(file, "www.", 4) == 0) {
        target = malloc(strlen(file) + 8);
        if (target) sprintf(target, "http://%s", file);
    } else {
        target = strdup(file);
        if (target) for (p = target; *p; p++) if (*p == '\\') *p = '/';
        if (target && access(target, F_OK) != 0) { free(target); return SE_ERR_FNF; }
    }
    if (!target) return 0; /* out of memory */
    if (!in_path("xdg-open")) { free(target); return SE_ERR_NOASSOC; }
    pid = fork();
    if (pid == 0) { /* the child starts xdg-open in a grandchild and leaves, so nothing is left to reap */
        if (fork() == 0) {
            setsid();
            fd = open("/dev/null", O_RDWR);
            if (fd >= 0) { dup2(fd, 0); dup2(fd, 1); dup2(fd, 2); }
            execlp("xdg-open", "xdg-open", target, (char *)NULL);
            _exit(127);
        }
        _exit(0);
    }
    free(target);
    if (pid < 0) return 0;
    waitpid(pid, NULL, 0);
    return STARTED;
}

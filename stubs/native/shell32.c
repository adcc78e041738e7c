/* Stand-in for shell32.dll's ShellExecuteA: "open" hands the file or address to the desktop's
   opener, xdg-open, without waiting for it. */
#include <spawn.h>
#include <string.h>
#include <sys/wait.h>
#include <unistd.h>

extern char **environ;

unsigned int ShellExecuteA(int hwnd, const char *op, const char *file, const char *params,
                           const char *dir, int show)
{
    char *argv[] = { "xdg-open", (char *)file, NULL };
    pid_t pid, opener;
    int st;

    if (op == NULL || strcmp(op, "open") != 0)
        return 31;                       /* SE_ERR_NOASSOC */
    /* A short-lived child starts the opener and exits, so the opener is not left a zombie. */
    pid = fork();
    if (pid == 0)
        _exit(posix_spawnp(&opener, "xdg-open", NULL, NULL, argv, environ) ? 1 : 0);
    if (pid < 0 || waitpid(pid, &st, 0) < 0 || !WIFEXITED(st) || WEXITSTATUS(st) != 0)
        return 2;                        /* ERROR_FILE_NOT_FOUND */
    return 42;
}

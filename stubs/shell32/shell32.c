/*
 * STAND-IN for the Windows shell's ShellExecuteA (shell32.dll), which is not to be had here.
 * Built as libshell32.so and placed beside the exe, where Mono finds it for Lib "shell32.dll".
 * Like the shell's "open", it hands the file (a mailto: URL here) to the desktop's default
 * handler, xdg-open, and writes "<operation> <file>" on standard error so that a run shows what
 * was opened. It returns 33 (above 32: success) when the handler starts, and 2 (file not found)
 * when it can't be started.
 */
#include <spawn.h>
#include <stdio.h>
#include <sys/wait.h>
#include <unistd.h>

extern char **environ;

int ShellExecuteA(int hwnd, const char *operation, const char *file, const char *parameters,
                  const char *directory, int show)
{
    char *argv[] = { "xdg-open", (char *)file, NULL };
    pid_t child, handler;
    int status;

    fprintf(stderr, "%s %s\n", operation, file);
    fflush(stderr);
    /* The handler runs in a grandchild, so it neither blocks the caller nor stays a zombie. */
    child = fork();
    if (child == 0)
        _exit(posix_spawnp(&handler, "xdg-open", NULL, NULL, argv, environ) == 0 ? 0 : 1);
    if (child < 0 || waitpid(child, &status, 0) < 0 || !WIFEXITED(status) || WEXITSTATUS(status) != 0)
        return 2;
    return 33;
}

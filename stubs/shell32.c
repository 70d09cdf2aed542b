/* Stand-in for the Windows shell32.dll, for Mono on Linux desktops:
   ShellExecuteA, the one member that the project calls, hands a file or URL
   to the desktop's default handler (xdg-open) and returns at once. The verb,
   parameters, directory and show command are not used by that handler.
   Built as libshell32.so, which Mono loads when asked for shell32.dll. */
#include <spawn.h>
#include <stdint.h>
#include <sys/wait.h>
#include <unistd.h>

extern char **environ;

intptr_t ShellExecuteA(void *hwnd, const char *verb, const char *file,
                       const char *parameters, const char *directory, int show)
{
    int status;
    pid_t child;

    if (file == NULL || *file == '\0')
        return 2; /* ERROR_FILE_NOT_FOUND */
    child = fork();
    if (child < 0)
        return 0; /* out of resources */
    if (child == 0) {
        /* The handler runs in a grandchild, so that nothing waits on it. */
        char *argv[] = { "xdg-open", (char *)file, NULL };
        pid_t handler;
        _exit(posix_spawnp(&handler, "xdg-open", NULL, NULL, argv, environ) == 0 ? 0 : 1);
    }
    if (waitpid(child, &status, 0) < 0 || !WIFEXITED(status) || WEXITSTATUS(status) != 0)
        return 2; /* xdg-open could not be started */
    return 33;
}

/* Stand-in for Shell32.dll's SHInvokePrinterCommandA, which is not to be had off Windows. Built
 * as libShell32.so beside each program, where Mono finds it for Lib "Shell32.dll". For
 * PRINTACTION_PROPERTIES it writes the named printer's options as CUPS reports them
 * (lpoptions -p NAME -l, run without a shell) to standard output and returns 1; for an
 * unknown printer or another action it returns 0. */
#include <stdio.h>
#include <sys/types.h>
#include <sys/wait.h>
#include <unistd.h>

#define PRINTACTION_PROPERTIES 1

int SHInvokePrinterCommandA(int hwnd, unsigned int uAction, const char *lpBuf1, const char *lpBuf2, int fModal)
{
    int pipefd[2];
    char buffer[4096];
    ssize_t count;
    size_t total = 0;
    int status;
    pid_t child;

    if (uAction != PRINTACTION_PROPERTIES || lpBuf1 == NULL || pipe(pipefd) != 0)
        return 0;
    child = fork();
    if (child < 0)
        return 0;
    if (child == 0) {
        dup2(pipefd[1], STDOUT_FILENO);
        close(pipefd[0]);
        close(pipefd[1]);
        execlp("lpoptions", "lpoptions", "-p", lpBuf1, "-l", (char *)NULL);
        _exit(127);
    }
    close(pipefd[1]);
    fflush(stdout);
    while ((count = read(pipefd[0], buffer, sizeof buffer)) > 0) {
        fwrite(buffer, 1, (size_t)count, stdout);
        total += (size_t)count;
    }
    fflush(stdout);
    close(pipefd[0]);
    if (waitpid(child, &status, 0) < 0 || !WIFEXITED(status) || WEXITSTATUS(status) != 0)
        return 0;
    return total > 0;
}

/*
 * Stand-in for GetOpenFileNameA of comdlg32.dll, the Windows common dialog library, which this
 * machine lacks. It shows a real file chooser, zenity --file-selection, with lpstrTitle as its
 * title and lpstrInitialDir as its starting folder. The structure follows OPENFILENAME in
 * SendFax.EntryHandlers.vb: Integer fields are 32-bit, String fields are char pointers that Mono
 * hands over as UTF-8.
 */
#include <spawn.h>
#include <stdint.h>
#include <stdio.h>
#include <string.h>
#include <sys/wait.h>
#include <unistd.h>

extern char **environ;

typedef struct {
    int32_t lStructSize;
    int32_t hwndOwner;
    int32_t hInstance;
    char *lpstrFilter;
    char *lpstrCustomFilter;
    int32_t nMaxCustFilter;
    int32_t nFilterIndex;
    char *lpstrFile;
    int32_t nMaxFile;
    char *lpstrFileTitle;
    int32_t nMaxFileTitle;
    char *lpstrInitialDir;
    char *lpstrTitle;
    int32_t flags;
    int16_t nFileOffset;
    int16_t nFileExtension;
    char *lpstrDefExt;
    int32_t lCustData;
    int32_t lpfnHook;
    char *lpTemplateName;
} OPENFILENAME;

/* Returns nonzero with the chosen path in lpstrFile; 0 on cancel, leaving lpstrFile alone. */
int GetOpenFileNameA(OPENFILENAME *ofn)
{
    char folder[4096], chosen[4096];
    char *argv[] = {"zenity", "--file-selection", "--title", ofn->lpstrTitle ? ofn->lpstrTitle : "", NULL, NULL, NULL};
    if (ofn->lpstrInitialDir && *ofn->lpstrInitialDir) {
        /* A trailing slash makes zenity open the folder itself. */
        snprintf(folder, sizeof folder, "%s/", ofn->lpstrInitialDir);
        argv[4] = "--filename";
        argv[5] = folder;
    }

    int out[2];
    if (pipe(out) != 0) return 0;
    posix_spawn_file_actions_t actions;
    posix_spawn_file_actions_init(&actions);
    posix_spawn_file_actions_adddup2(&actions, out[1], STDOUT_FILENO);
    posix_spawn_file_actions_addclose(&actions, out[0]);
    pid_t pid;
    int spawned = posix_spawnp(&pid, "zenity", &actions, NULL, argv, environ);
    posix_spawn_file_actions_destroy(&actions);
    close(out[1]);
    if (spawned != 0) {
        close(out[0]);
        return 0;
    }

    size_t len = 0;
    ssize_t n;
    while ((n = read(out[0], chosen + len, sizeof chosen - 1 - len)) > 0) len += (size_t)n;
    close(out[0]);
    int status;
    waitpid(pid, &status, 0);
    chosen[len] = '\0';
    chosen[strcspn(chosen, "\n")] = '\0';
    if (!WIFEXITED(status) || WEXITSTATUS(status) != 0 || chosen[0] == '\0' || ofn->lpstrFile == NULL || ofn->nMaxFile <= 0)
        return 0;

    snprintf(ofn->lpstrFile, (size_t)ofn->nMaxFile, "%s", chosen);
    return 1;
}

/* Stand-in for winmm.dll, the Windows multimedia library, which Linux does not have.
 * It holds mciSendStringA only, the one member AKB48scroll calls, and does the MCI work for
 * the two commands it sends: "open "<file>" alias <name>" and "play <name>". No sound device
 * is driven: play reports on standard error which file it would play.
 * Build: gcc -shared -fPIC -o stubs/libwinmm.so stubs/winmm.c (Mono finds libwinmm.so for
 * "winmm.dll" on LD_LIBRARY_PATH). */
#include <stdio.h>
#include <string.h>
#include <strings.h>
#include <unistd.h>

#define MCIERR_UNRECOGNIZED_COMMAND 261
#define MCIERR_INVALID_DEVICE_NAME 263
#define MCIERR_FILE_NOT_FOUND 275

static struct { char alias[64]; char file[4096]; } opened[16];
static int count;

/* The slot of an opened alias, or count where none has it. MCI names are not case-sensitive. */
static int find(const char *alias)
{
    int i;

    for (i = 0; i < count && strcasecmp(opened[i].alias, alias) != 0; i++)
        ;
    return i;
}

int mciSendStringA(const char *command, char *returnString, unsigned returnLength, int callback)
{
    char file[4096], alias[64];
    int i;

    if (sscanf(command, "open \"%4095[^\"]\" alias %63s", file, alias) == 2) {
        for (i = 0; file[i]; i++)
            if (file[i] == '\\')
                file[i] = '/';
        if (access(file, R_OK) != 0)
            return MCIERR_FILE_NOT_FOUND;
        i = find(alias);
        if (i == sizeof opened / sizeof opened[0])
            i = 0;
        strcpy(opened[i].alias, alias);
        strcpy(opened[i].file, file);
        if (i == count)
            count++;
        return 0;
    }
    if (sscanf(command, "play %63s", alias) == 1) {
        i = find(alias);
        if (i == count)
            return MCIERR_INVALID_DEVICE_NAME;
        fprintf(stderr, "winmm stand-in: playing %s\n", opened[i].file);
        return 0;
    }
    return MCIERR_UNRECOGNIZED_COMMAND;
}

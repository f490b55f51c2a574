/*
 * Stand-in for Windows' winmm.DLL (MCI), which can't be had outside Windows. It holds only
 * mciSendStringA, the one function the game declares, and plays no audio: it keeps the table of
 * open aliases, answers as MCI would, and writes each command with its result to standard error.
 * Built as winmm.DLL beside suisuihashi.exe, where Mono looks for it first.
 */
#include <stdio.h>
#include <string.h>
#include <strings.h>
#include <unistd.h>

#define ERR_UNRECOGNIZED_COMMAND 261
#define ERR_INVALID_DEVICE_NAME 263
#define ERR_FILE_NOT_FOUND 275
#define ERR_DUPLICATE_ALIAS 289
#define ERR_OUT_OF_ALIASES 258

#define MAX_ALIASES 32
#define NAME_LEN 64

static char aliases[MAX_ALIASES][NAME_LEN];

static int find_alias(const char *name)
{
    for (int i = 0; i < MAX_ALIASES; i++)
        if (aliases[i][0] && strcasecmp(aliases[i], name) == 0)
            return i;
    return -1;
}

/* open "PATH" alias NAME: a backslash in PATH counts as a separator. */
static int open_device(const char *args)
{
    char path[4096], name[NAME_LEN];
    if (sscanf(args, " \"%4095[^\"]\" alias %63s", path, name) != 2)
        return ERR_UNRECOGNIZED_COMMAND;
    for (char *p = path; *p; p++)
        if (*p == '\\')
            *p = '/';
    if (access(path, R_OK) != 0)
        return ERR_FILE_NOT_FOUND;
    if (find_alias(name) >= 0)
        return ERR_DUPLICATE_ALIAS;
    for (int i = 0; i < MAX_ALIASES; i++)
        if (!aliases[i][0]) {
            strcpy(aliases[i], name);
            return 0;
        }
    return ERR_OUT_OF_ALIASES;
}

/* play NAME [repeat], stop NAME and close NAME act on an alias that is open. */
static int on_alias(const char *verb, const char *args)
{
    char name[NAME_LEN];
    if (sscanf(args, "%63s", name) != 1)
        return ERR_UNRECOGNIZED_COMMAND;
    int i = find_alias(name);
    if (i < 0)
        return ERR_INVALID_DEVICE_NAME;
    if (strcasecmp(verb, "close") == 0)
        aliases[i][0] = '\0';
    return 0;
}

int mciSendStringA(const char *command, char *returnString, int returnLength, int callback)
{
    char verb[16] = "";
    int consumed = 0, result;
    (void)callback;
    if (returnString && returnLength > 0)
        returnString[0] = '\0';
    sscanf(command, "%15s%n", verb, &consumed);
    if (strcasecmp(verb, "open") == 0)
        result = open_device(command + consumed);
    else if (strcasecmp(verb, "play") == 0 || strcasecmp(verb, "stop") == 0 || strcasecmp(verb, "close") == 0)
        result = on_alias(verb, command + consumed);
    else
        result = ERR_UNRECOGNIZED_COMMAND;
    fprintf(stderr, "winmm: %s -> %d\n", command, result);
    return result;
}

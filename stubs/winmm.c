/* Stand-in for winmm.dll's mciSendStringA, which Lib_clsSound declares. There is no sound
 * device here: it keeps each alias's state (open, play, stop, close, setaudio volume), answers
 * "status <alias> mode" with "playing" or "stopped", and writes every command to standard
 * error so a run shows what would sound. Built as libwinmm.so beside the exe. */
#include <stdio.h>
#include <string.h>

#define MAX_ALIAS 64

struct device { char alias[128]; int playing; int volume; };
static struct device devices[MAX_ALIAS];

static struct device *find(const char *alias, int create)
{
    int i;
    for (i = 0; i < MAX_ALIAS; i++)
        if (devices[i].alias[0] && strcmp(devices[i].alias, alias) == 0) return &devices[i];
    if (!create) return NULL;
    for (i = 0; i < MAX_ALIAS; i++)
        if (!devices[i].alias[0]) {
            snprintf(devices[i].alias, sizeof devices[i].alias, "%s", alias);
            devices[i].playing = 0;
            devices[i].volume = 1000;
            return &devices[i];
        }
    return NULL;
}

unsigned int mciSendStringA(const char *command, char *ret, unsigned int retLength, void *callback)
{
    char verb[32] = "", alias[128] = "";
    const char *p;
    struct device *d;
    int volume;

    (void)callback;
    if (strncmp(command, "status ", 7) != 0) fprintf(stderr, "[winmm] %s\n", command);
    if (sscanf(command, "%31s", verb) != 1) return 0;
    if (strcmp(verb, "open") == 0) {
        p = strstr(command, " alias ");
        if (p && sscanf(p + 7, "%127s", alias) == 1) find(alias, 1);
        return 0;
    }
    if (sscanf(command, "%*s %127s", alias) != 1) return 0;
    d = find(alias, 0);
    if (strcmp(verb, "play") == 0 && d) d->playing = 1;
    else if (strcmp(verb, "stop") == 0 && d) d->playing = 0;
    else if (strcmp(verb, "close") == 0 && d) d->alias[0] = '\0';
    else if (strcmp(verb, "setaudio") == 0 && d && (p = strstr(command, " volume to ")) &&
             sscanf(p + 11, "%d", &volume) == 1) d->volume = volume;
    else if (strcmp(verb, "status") == 0 && ret && retLength > 0)
        snprintf(ret, (size_t)retLength, "%s", d ? (d->playing ? "playing" : "stopped") : "");
    return 0;
}

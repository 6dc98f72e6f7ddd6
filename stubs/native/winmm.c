/* Stand-in for winmm's sndPlaySoundA. There is no sound device here: nothing is played, and
   the answer says whether the named .wav file exists. The program names it as a Windows
   path, with backslashes. */
#include <string.h>
#include <unistd.h>
#include <limits.h>

int sndPlaySoundA(const char *name, unsigned int flags)
{
    char path[PATH_MAX];
    char *c;
    (void)flags;
    strncpy(path, name, sizeof path - 1);
    path[sizeof path - 1] = '\0';
    for (c = path; *c; c++)
        if (*c == '\\') *c = '/';
    return access(path, R_OK) == 0;
}

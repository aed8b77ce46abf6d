/*
 * Stand-in for the Windows volume mixer and message queue (user32.dll), which do not exist under
 * Mono on Linux. It exports only what RadioLM calls:
 *   SendMessageW - takes Form1's WM_APPCOMMAND volume commands (the command sits in lParam's high
 *                  word: 8 mute, 9 down, 10 up), keeps a master volume of 0 to 100 and a mute
 *                  flag, and prints each change to standard error;
 *   PostMessage  - accepts the message the gesture filter posts;
 *   MasterVolume - returns the master volume, or -1 while muted: the tests read it, nothing in
 *                  the program calls it.
 * The build compiles it beside App.exe, and App.config maps user32 to it for Mono.
 */
#include <stdint.h>
#include <stdio.h>

#define WM_APPCOMMAND 0x319
#define APPCOMMAND_VOLUME_MUTE 8
#define APPCOMMAND_VOLUME_DOWN 9
#define APPCOMMAND_VOLUME_UP 10

static int volume = 50;
static int muted = 0;

intptr_t SendMessageW(intptr_t hwnd, int msg, intptr_t wparam, intptr_t lparam)
{
    if (msg != WM_APPCOMMAND)
        return 0;
    switch ((lparam >> 16) & 0xfff) {
    case APPCOMMAND_VOLUME_MUTE:
        muted = !muted;
        fprintf(stderr, "user32 stand-in: mute %s\n", muted ? "on" : "off");
        return 1;
    case APPCOMMAND_VOLUME_DOWN:
        if (volume > 0)
            volume--;
        fprintf(stderr, "user32 stand-in: volume %d\n", volume);
        return 1;
    case APPCOMMAND_VOLUME_UP:
        if (volume < 100)
            volume++;
        fprintf(stderr, "user32 stand-in: volume %d\n", volume);
        return 1;
    }
    return 0;
}

int PostMessage(intptr_t hwnd, int msg, int wparam, int lparam)
{
    return 1;
}

int MasterVolume(void)
{
    return muted ? -1 : volume;
}

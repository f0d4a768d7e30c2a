/* Stand-in for user32.dll's SendMessageW, for the mixer commands that Form1 sends
   (WM_APPCOMMAND with volume up, down and mute): it keeps the mixer's level and muted flag
   and writes them to standard error. */
#include <stdio.h>
#include <stdint.h>

#define WM_APPCOMMAND 0x319
#define APPCOMMAND_VOLUME_MUTE 0x80000
#define APPCOMMAND_VOLUME_DOWN 0x90000
#define APPCOMMAND_VOLUME_UP 0xA0000

static int seviye = 50;
static int sessiz = 0;

intptr_t SendMessageW(void *hwnd, unsigned int msg, intptr_t wparam, intptr_t lparam)
{
    if (msg != WM_APPCOMMAND)
        return 0;
    switch (lparam) {
    case APPCOMMAND_VOLUME_UP:
        if (seviye < 100) seviye += 2;
        sessiz = 0;
        break;
    case APPCOMMAND_VOLUME_DOWN:
        if (seviye > 0) seviye -= 2;
        sessiz = 0;
        break;
    case APPCOMMAND_VOLUME_MUTE:
        sessiz = !sessiz;
        break;
    default:
        return 0;
    }
    fprintf(stderr, "user32 mixer: level %d%s\n", seviye, sessiz ? ", muted" : "");
    return 1;
}


/*
 * Stand-in for Windows' user32.dll, which is not to be had under Mono: the build compiles this
 * file into libuser32.so beside WindowsApp1.exe, and Mono loads it for Lib "user32.dll".
 * It holds only the four calls that DisableCloseButton makes (Form1 and Form10). Each window
 * handle gets a window menu of the standard 7 items (Restore, Move, Size, Minimize, Maximize,
 * separator, Close); items are only counted and removed, nothing is drawn.
 */
#include <stdint.h>

#define STANDARD_ITEMS 7
#define MAX_WINDOWS 256
#define MF_BYPOSITION 0x400

typedef struct {
    intptr_t hwnd;
    int count;
} window_menu;

static window_menu menus[MAX_WINDOWS];
static int used;

static window_menu *menu_of(intptr_t hmenu)
{
    window_menu *m = (window_menu *)hmenu;
    return (m >= menus && m < menus + used) ? m : 0;
}

/* A nonzero bRevert resets the window menu to the standard items and returns no handle. */
intptr_t GetSystemMenu(intptr_t hwnd, int bRevert)
{
    int i;
    for (i = 0; i < used && menus[i].hwnd != hwnd; i++)
        ;
    if (i == used) {
        if (used == MAX_WINDOWS)
            return 0;
        menus[used].hwnd = hwnd;
        menus[used++].count = STANDARD_ITEMS;
    }
    if (bRevert) {
        menus[i].count = STANDARD_ITEMS;
        return 0;
    }
    return (intptr_t)&menus[i];
}

/* -1 when hMenu is not a window menu. */
int GetMenuItemCount(intptr_t hMenu)
{
    window_menu *m = menu_of(hMenu);
    return m ? m->count : -1;
}

/* Removes the item at nPosition (MF_BYPOSITION); nonzero on success, 0 when there is no such
   item. Command identifiers are not kept, so a removal by command finds nothing. */
int RemoveMenu(intptr_t hMenu, int nPosition, int wFlags)
{
    window_menu *m = menu_of(hMenu);
    if (!m || !(wFlags & MF_BYPOSITION) || nPosition < 0 || nPosition >= m->count)
        return 0;
    m->count--;
    return 1;
}

int DrawMenuBar(intptr_t hwnd)
{
    (void)hwnd;
    return 1;
}

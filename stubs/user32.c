/*
 * Stand-in for the Windows desktop that PhoenixOrganiserForm reaches through user32.dll.
 * The desktop is a Progman window holding a SHELLDLL_DefView holding the SysListView32 of the
 * desktop icons. FindWindowEx finds each of them inside the one before; ShowWindow on the icon
 * list records whether the icons are shown and says so on stderr. Built by test.sh and start.sh
 * into libuser32.so beside PhoenixCustomizer.exe, where Mono looks first for user32.dll.
 */
#include <stdint.h>
#include <stdio.h>
#include <string.h>

#define SW_HIDE 0
#define PROGMAN ((intptr_t)1)
#define DEFVIEW ((intptr_t)2)
#define ICON_LIST ((intptr_t)3)

static int icons_shown = 1;

intptr_t FindWindowEx(intptr_t parent, intptr_t child_after, const char *class_name, const char *window_name)
{
    (void)child_after;
    (void)window_name;
    if (class_name == NULL)
        return 0;
    if (parent == 0 && strcmp(class_name, "Progman") == 0)
        return PROGMAN;
    if (parent == PROGMAN && strcmp(class_name, "SHELLDLL_DefView") == 0)
        return DEFVIEW;
    if (parent == DEFVIEW && strcmp(class_name, "SysListView32") == 0)
        return ICON_LIST;
    return 0;
}

/* Returns non-zero when the window was visible before, as Win32 does. */
int ShowWindow(intptr_t window, int command)
{
    int was_shown = icons_shown;
    if (window != ICON_LIST)
        return 0;
    icons_shown = command != SW_HIDE;
    fputs(icons_shown ? "desktop icons shown\n" : "desktop icons hidden\n", stderr);
    return was_shown;
}

/*
 * Stand-in for the four Win32 calls that LINERPLATE5 makes and Mono does not serve on Linux:
 * user32 SetWindowsHookExA and UnhookWindowsHookEx, kernel32 GetCurrentThreadId and
 * GetVersionExA. LINERPLATE5.exe.config routes exactly these entries here with dllmap lines;
 * Mono's own user32 entries (GetWindowLongA, SetWindowPos) stay as they are.
 * There is no window hook on X11: the hook call answers with a handle as an installed hook
 * would, so the program asks its question, and the message box stays where Mono puts it.
 */
#define _GNU_SOURCE
#include <string.h>
#include <unistd.h>
#include <sys/syscall.h>

static int last_hook;

int SetWindowsHookExA(int idHook, void *lpfn, void *hMod, int dwThreadId)
{
    return ++last_hook;
}

int UnhookWindowsHookEx(int hhk)
{
    return hhk != 0;
}

int GetCurrentThreadId(void)
{
    return (int)syscall(SYS_gettid);
}

/* OSVERSIONINFOA: five ints, then szCSDVersion[128]; an empty text means no service pack. */
short GetVersionExA(void *info)
{
    memset((char *)info + 4, 0, 4 * 4 + 128);
    return 1;
}

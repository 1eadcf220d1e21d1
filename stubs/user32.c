/* Stand-in for Windows' user32.dll, which cannot be had here, and for the keyboard, a device.
   Only the three hook calls that the program makes. Once a hook is set, it plays the keyboard:
   it reads virtual-key codes in hex, one a line, from standard input, hands each to the hook
   procedure as a key-down and prints "5B blocked" or "41 passed" from the procedure's answer.
   It stops at the end of input or once unhooked. Built into libuser32.so beside the exe. */
#include <poll.h>
#include <pthread.h>
#include <stdint.h>
#include <stdio.h>

#define HC_ACTION 0
#define WM_KEYDOWN 0x100

typedef intptr_t (*HOOKPROC)(int nCode, intptr_t wParam, void *lParam);

typedef struct {
    uint32_t vkCode, scanCode, flags, time;
    uintptr_t dwExtraInfo;
} KBDLLHOOKSTRUCT;

static HOOKPROC volatile hook;
static pthread_t keyboard;

/* Waits for input a tenth of a second at a time, so that it notices the unhooking. Standard input
   is unbuffered, so that every key already typed is seen by poll. */
static void *play_keyboard(void *unused)
{
    struct pollfd input = { 0, POLLIN };
    KBDLLHOOKSTRUCT key = {0};
    HOOKPROC proc;
    while (hook) {
        if (poll(&input, 1, 100) < 1)
            continue;
        if (scanf("%x", &key.vkCode) != 1)
            break;
        if ((proc = hook)) {
            printf("%02X %s\n", key.vkCode, proc(HC_ACTION, WM_KEYDOWN, &key) ? "blocked" : "passed");
            fflush(stdout);
        }
    }
    return NULL;
}

void *SetWindowsHookExA(int idHook, HOOKPROC lpfn, void *hMod, uint32_t dwThreadId)
{
    hook = lpfn;
    setvbuf(stdin, NULL, _IONBF, 0);
    pthread_create(&keyboard, NULL, play_keyboard, NULL);
    return (void *)&hook;
}

intptr_t CallNextHookEx(void *hhk, int nCode, intptr_t wParam, void *lParam)
{
    return 0;
}

int UnhookWindowsHookEx(void *hhk)
{
    hook = NULL;
    pthread_join(keyboard, NULL);
    return 1;
}

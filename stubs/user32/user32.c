/* Stand-in for the Windows library user32, which this machine cannot have: only the two calls the
 * main GUI (007) makes to reach a running post-processor's window. There are no Windows windows
 * here, so FindWindowW finds none (handle 0) and the GUI starts the post-processor itself;
 * SendMessageA has no window to deliver to and returns 0. Mono loads it as libuser32.so. */
#include <stdint.h>

int32_t FindWindowW(const uint16_t *class_name, const uint16_t *window_name)
{
    (void)class_name;
    (void)window_name;
    return 0;
}

int32_t SendMessageA(int32_t hwnd, int32_t msg, int32_t wparam, int32_t lparam)
{
    (void)hwnd;
    (void)msg;
    (void)wparam;
    (void)lparam;
    return 0;
}

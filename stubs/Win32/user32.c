/* Stand-in for the Windows user32 MoveWindow, for Mono on Linux: there is no Win32 window to
 * move, so it answers success (non-zero) as Windows does for a moved window. */
int MoveWindow(void *hwnd, int x, int y, int width, int height, int repaint)
{
    (void)hwnd; (void)x; (void)y; (void)width; (void)height; (void)repaint;
    return 1;
}

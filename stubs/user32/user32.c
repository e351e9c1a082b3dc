/* Stand-in for Windows' user32, built beside Brineria.exe as libuser32.so so that Mono finds it.
   It exports only SendMessageA, which the reader's auto-scroll calls with EM_LINESCROLL. The
   scroll itself is Windows' work: here the call is answered with 0 and nothing moves. */
int SendMessageA(void *hwnd, int msg, int wParam, int lParam)
{
    return 0;
}

/* Stand-in for the two functions of Windows' user32.dll that Form3 calls, for Mono on other
   systems (src/App.config maps user32.dll here). Windows' window manager is not rebuilt: it
   moves nothing; the settings window is simply not dragged. */
int ReleaseCapture(void) { return 1; }

int SendMessage(void *hWnd, int msg, int wParam, int lParam) { return 0; }

/* Stand-in for the two hotkey calls of Windows' User32.dll, which Mono does not have.
 * Built by src/ObdaTro.vbproj as libUser32.so beside the program. Both calls answer success;
 * no key press is ever delivered (tests hand Form1.WndProc its WM_HOTKEY messages). */
int RegisterHotKey(void *hwnd, int id, int fsModifiers, int vk) { return 1; }
int UnregisterHotKey(void *hwnd, int id) { return 1; }

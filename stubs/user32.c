/* Stand-in for the two user32.dll calls of Touch (StartForm.vb), built as libuser32.so next to
   Touch.exe, where Mono finds it. It keeps each lock key's toggle state: a key press sent by
   keybd_event flips it, and the low bit of GetKeyState reports it. */

static int toggled[256];

int keybd_event(int bVk, int bScan, int dwFlags, int dwExtraInfo)
{
    if (!(dwFlags & 2))             /* a key-down event (no KEYEVENTF_KEYUP) */
        toggled[bVk & 255] ^= 1;
    return 1;
}

short GetKeyState(int nVirtKey)
{
    return (short)toggled[nVirtKey & 255];
}

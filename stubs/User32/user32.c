/* Stands in for the three user32.dll functions the program declares: ReleaseCapture and
 * SendMessageA (Utilidades.Mover_Formulario) and LockWorkStation (Frm_Principal).
 * Under Mono the window is not Win32's, so nothing is moved or locked: each returns what Windows
 * returns when the call succeeds. Built by User32.targets into libuser32standin.so, which
 * VeldeBex.exe.config maps "user32"/"user32.dll" to. */

/* Windows: nonzero when the capture was released. */
int ReleaseCapture(void)
{
    return 1;
}

/* Windows: the window procedure's result; WM_NCLBUTTONDOWN, once handled, gives 0. */
int SendMessageA(int hwnd, int msg, int wParam, int lParam)
{
    return 0;
}

/* Windows: nonzero when the lock request was accepted. The program declares it As Long (64 bits). */
long long LockWorkStation(void)
{
    return 1;
}

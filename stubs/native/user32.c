/* Stand-in for the Windows user32.dll functions DorbeFen calls (GENERALI.VB:36-56): the forms'
   drag by the client area (ReleaseCapture + SendMessage WM_NCLBUTTONDOWN, HTCAPTION), the style
   test of the grid dialogs (GetWindowLong), IsIconic (frmTrace) and SetWindowPos (Generali.FileConfig.vb,
   SetTopmostWindow). */
#include <X11/Xlib.h>
#include <unistd.h>

int ReleaseCapture(void) { return 1; }

/* WM_NCLBUTTONDOWN (0xA1) with HTCAPTION (2): like Windows, moves the top-level X window under the
   pointer after the pointer until the left button is released, then returns. */
int SendMessageA(int hwnd, int msg, int wParam, int *lParam)
{
    Display *d; Window r, w, c; int x0, y0, x, y, i; unsigned m; XWindowAttributes a;
    if (msg != 0xA1 || wParam != 2 || !(d = XOpenDisplay(NULL))) return 0;
    if (XQueryPointer(d, DefaultRootWindow(d), &r, &w, &x0, &y0, &i, &i, &m) && w && XGetWindowAttributes(d, w, &a))
        while (XQueryPointer(d, r, &r, &c, &x, &y, &i, &i, &m) && (m & Button1Mask)) {
            XMoveWindow(d, w, a.x + x - x0, a.y + y - y0);
            XFlush(d);
            usleep(10000);
        }
    XCloseDisplay(d);
    return 0;
}

/* GWL_STYLE (-16): a visible child window, without WS_VSCROLL. */
int GetWindowLongA(int hwnd, int index) { return index == -16 ? 0x50000000 : 0; }

int IsIconic(int hwnd) { return 0; }

/* Only the topmost order changes here (no move, no size): left to the window manager. */
int SetWindowPos(int hwnd, int after, int x, int y, int cx, int cy, int flags) { return 1; }

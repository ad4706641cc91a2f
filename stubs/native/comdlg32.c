/* Stand-in for GetOpenFileNameA of the Windows comdlg32.dll (frmTrace.vb:95, open a saved .log).
   There is no dialog: the file chosen is the one DORBEFEN_OPEN_FILE names; unset, it is cancelled. */
#include <stdio.h>
#include <stdlib.h>

/* OPENFILENAME as Mono lays out the structure of frmTrace. */
typedef struct {
    int lStructSize; void *hwndOwner, *hInstance; char *lpstrFilter, *lpstrCustomFilter; int nMaxCustFilter, nFilterIndex;
    char *lpstrFile; int nMaxFile; char *lpstrFileTitle; int nMaxFileTitle; char *lpstrInitialDir, *lpstrTitle;
    int flags; short nFileOffset, nFileExtension; char *lpstrDefExt; void *lCustData, *lpfnHook; char *lpTemplateName;
} OPENFILENAME;

int GetOpenFileNameA(OPENFILENAME *o)
{
    const char *f = getenv("DORBEFEN_OPEN_FILE");
    if (!f || !*f || !o->lpstrFile || o->nMaxFile < 1) return 0;
    snprintf(o->lpstrFile, o->nMaxFile, "%s", f);
    return 1;
}

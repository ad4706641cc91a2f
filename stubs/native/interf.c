/* Stand-in for interf.dll, the CNC's operator interface (frmTimerSistema.vb:20-21). The operator's
   access level comes from the environment variable DORBEFEN_ACCESS_LEVEL (0 when unset). */
#include <stdlib.h>

int IniSWint(void) { return 1; }

unsigned GetLivelloAttualeDiAccesso(void)
{
    const char *s = getenv("DORBEFEN_ACCESS_LEVEL");
    return s ? (unsigned)atoi(s) : 0;
}

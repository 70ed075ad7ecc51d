/*
 * Numbers the two rules for 1098T parameter date rows: a unique name, and a session that is valid
 * for the dates.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("18D68E0C-ED59-43F8-97B5-0F5A4E440B09")]
    public enum ESBGENERATE1098TPARAMETERDATESRules : int
    {
        SBGENERATE1098TPARAMETERDATE_rul_UniqueName = 1,
        SBGENERATE1098TPARAMETERDATE_rul_ValidSessionForDates = 2
    }
}

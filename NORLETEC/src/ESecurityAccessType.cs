/*
 * Lists access kinds; secAccess_FEATUREACCESS shares the value 1 with secAccess_VIEW, so the two
 * compare equal.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("FE087DF1-31B4-11D4-911E-00C04F37AA48")]
    public enum ESecurityAccessType
    {
        secAccess_VIEW = 1,
        secAccess_ADD = 2,
        secAccess_EDIT = 3,
        secAccess_DELETE = 4,
        secAccess_FEATUREACCESS = 1,
    }
}

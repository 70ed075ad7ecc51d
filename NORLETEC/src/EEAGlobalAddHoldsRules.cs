/*
 * One rule code, 1, named for date order.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("B0D1FCF7-D397-440B-8AFB-52DB7426428E")]
    public enum EEAGlobalAddHoldsRules
    {
        EAGLOBALADDHOLDS_RUL_DATEORDER = 1
    }
}

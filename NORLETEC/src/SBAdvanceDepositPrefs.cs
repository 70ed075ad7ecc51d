/*
 * Numbers four advance deposit preference keys 1 to 4, exposed to COM.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("348E0A59-1426-4CC6-9ADD-FAAAA1F523FD")]
    public enum SBAdvanceDepositPrefs
    {
        SBAdvanceDepositDefaultTab = 1,
        SBAdvanceDepositTransactionDate = 2,
        SBAdvanceDepositFieldDefaultSet = 3,
        SBAdvanceDepositAutoLoadFieldDefaults = 4
    }
}

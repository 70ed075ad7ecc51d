/*
 * Gives each advance deposit tab a distinct bit from 1 to 32 so tabs combine by OR; all six
 * together make 63.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("D8567252-BCE0-4C62-9605-DBE8833716A0")]
    public enum SBAdvanceDepositTabBits
    {
        SBAdvanceDepositTab_Transaction = 1,
        SBAdvanceDepositTab_GLDistribution = 2,
        SBAdvanceDepositTab_PaymentCredits = 4,
        SBAdvanceDepositTab_AttributesNotes = 8,
        SBAdvanceDepositTab_Schedule = 16,
        SBAdvanceDepositTab_AppliesTo = 32
    }
}

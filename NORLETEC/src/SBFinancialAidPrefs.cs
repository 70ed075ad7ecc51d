/*
 * Numbers four financial aid preference keys 1 to 4, exposed to COM.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("8B782BF1-8301-45A1-BFA0-13AB3E6AB2DF")]
    public enum SBFinancialAidPrefs
    {
        SBFinancialAidDefaultTab = 1,
        SBFinancialAidTransactionDate = 2,
        SBFinancialAidFieldDefaultSet = 3,
        SBFinancialAidAutoLoadFieldDefaults = 4
    }
}

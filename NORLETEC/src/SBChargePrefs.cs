/*
 * Numbers eight charge preference keys 1 to 8, covering default tab, dates, post and print status,
 * and field defaults.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("EBCB3FCF-6EA5-415B-9153-BF53B6494E06")]
    public enum SBChargePrefs
    {
        SBChargeDefaultTab = 1,
        SBChargeTransactionDate = 2,
        SBChargePostStatus = 3,
        SBChargePostDate = 4,
        SBChargeReversalPostDate = 5,
        SBChargePrintStatus = 6,
        SBChargeFieldDefaultSet = 7,
        SBChargeAutoLoadFieldDefaults = 8
    }
}

/*
 * Numbers six refund preference keys 1 to 6; unlike charge and credit, refunds have no reversal
 * post date or print status key.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("0133909F-8D21-4970-B761-844ECDA54917")]
    public enum SBRefundPrefs
    {
        SBRefundDefaultTab = 1,
        SBRefundTransactionDate = 2,
        SBRefundPostStatus = 3,
        SBRefundPostDate = 4,
        SBRefundFieldDefaultSet = 5,
        SBRefundAutoLoadFieldDefaults = 6
    }
}

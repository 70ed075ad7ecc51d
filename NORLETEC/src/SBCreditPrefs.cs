/*
 * Numbers eight credit preference keys 1 to 8, in the same order and with the same values as the
 * charge keys.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("5547FE3A-D239-4876-A498-F480058385BC")]
    public enum SBCreditPrefs
    {
        SBCreditDefaultTab = 1,
        SBCreditTransactionDate = 2,
        SBCreditPostStatus = 3,
        SBCreditPostDate = 4,
        SBCreditReversalPostDate = 5,
        SBCreditPrintStatus = 6,
        SBCreditFieldDefaultSet = 7,
        SBCreditAutoLoadFieldDefaults = 8
    }
}

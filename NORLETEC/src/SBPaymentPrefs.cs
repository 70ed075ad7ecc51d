/*
 * Numbers two payment preference keys: transaction date (1) and default print status (2).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("A513AE4F-A8ED-4205-925E-35F12D5D9889")]
    public enum SBPaymentPrefs
    {
        SBPaymentTransactionDate = 1,
        SBDefaultPrintStatus = 2
    }
}

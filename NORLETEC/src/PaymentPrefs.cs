/*
 * Numbers three payment preference keys 1 to 3, exposed to COM under a fixed GUID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("0B81D6E5-40DD-48F9-8C97-30D5A224E2D7")]
    public enum PaymentPrefs
    {
        PaymentWarnOneTimeChecks = 1,
        PaymentDefVoidOnDate = 2,
        PaymentDefReversalPostDate = 3
    }
}

/*
 * Three values numbered 1 to 3. With no zero member, default(CreditMemoPrefs) names no value.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("3217E1ED-F7BB-4FE5-B38D-5FCBAD578A38")]
    public enum CreditMemoPrefs
    {
        CreditMemoCheckTabForData = 1,
        CreditMemoDefaultTab,
        CreditMemoShowSaveDialog
    }
}

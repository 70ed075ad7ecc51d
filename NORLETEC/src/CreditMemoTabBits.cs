/*
 * Single-bit values that can be OR-ed together: CreditMemo | Notes gives 9. Without [Flags],
 * ToString prints that value as 9.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("1C57D818-B3EA-498B-A6AE-BBBB495C0368")]
    public enum CreditMemoTabBits
    {
        CreditMemoTab_CreditMemo = 1,
        CreditMemoTab_Distributions = 2,
        CreditMemoTab_Attributes = 4,
        CreditMemoTab_Notes = 8
    }
}

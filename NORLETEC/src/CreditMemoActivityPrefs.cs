/*
 * Five values numbered 1 to 5 in order. No member is 0, so a default-initialised variable matches
 * none of them.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("D1F1868C-AE27-430F-AE10-A3CA8B069451")]
    public enum CreditMemoActivityPrefs
    {
        CreditMemoActDefDate = 1,
        CreditMemoActDefAppPostDate,
        CreditMemoActDefPostStatus,
        CreditMemoActDefPostDate,
        CreditMemoActDefRevPostDate
    }
}

/*
 * Numbers five return line item preference keys 1 to 5, the same set as the invoice line item
 * keys.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("65E4987A-ED8D-4F71-9A66-F09714DE5058")]
    public enum SBReturnLIPrefs
    {
        SBReturnLIDefaultTab = 1,
        SBReturnLITransactionDate = 2,
        SBReturnLIPostStatus = 3,
        SBReturnLIPostDate = 4,
        SBReturnLIReversalPostDate = 5
    }
}

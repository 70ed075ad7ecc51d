/*
 * Numbers five invoice line item preference keys 1 to 5, exposed to COM.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("68F76782-C01B-4E09-B843-26E7266B1F16")]
    public enum SBInvoiceLIPrefs
    {
        SBInvoiceLIDefaultTab = 1,
        SBInvoiceLITransactionDate = 2,
        SBInvoiceLIPostStatus = 3,
        SBInvoiceLIPostDate = 4,
        SBInvoiceLIReversalPostDate = 5
    }
}

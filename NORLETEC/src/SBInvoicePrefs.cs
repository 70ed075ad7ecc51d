/*
 * Numbers four invoice preference keys 1 to 4: default tab, transaction date, due date and print
 * status.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("706C569A-0DF3-4589-B50B-95AB08DCFD11")]
    public enum SBInvoicePrefs
    {
        SBInvoiceDefaultTab = 1,
        SBInvoiceTransactionDate = 2,
        SBInvoiceDueDate = 3,
        SBInvoicePrintStatus = 4
    }
}

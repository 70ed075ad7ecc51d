/*
 * Numbers three recurring invoice preference keys 1 to 3, exposed to COM.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("0BCD3FCC-FAA0-4074-BAD5-E573272AFEBF")]
    public enum RecurringInvoicePrefs
    {
        RecurringInvoiceCheckTabForData = 1,
        RecurringInvoiceDefaultTab = 2,
        RecurringInvoiceShowSaveDialog = 3
    }
}

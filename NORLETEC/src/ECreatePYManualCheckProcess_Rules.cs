/*
 * Rule codes 1 to 5 that a manual check process can report, exposed to COM under a fixed GUID.
 * Each value names one check, and 0 matches none.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("51F43ACA-8636-4D16-8352-9F94ACA156D3")]
    public enum ECreatePYManualCheckProcess_Rules
    {
        ECreatePYManualCheckProcess_Rule_ValidCheckPostDate = 1,
        ECreatePYManualCheckProcess_Rule_HasInvoicesSelected = 2,
        ECreatePYManualCheckProcess_Rule_PayIsNegative = 3,
        ECreatePYManualCheckProcess_Rule_CannotPayInvoiceNoDiscountAccount = 4,
        ECreatePYManualCheckProcess_Rule_CannotPayInvoiceNoInterfund = 5
    }
}

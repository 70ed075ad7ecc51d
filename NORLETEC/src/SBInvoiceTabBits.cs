/*
 * Gives each invoice tab a distinct bit from 1 to 8; all four make 15.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("05CF51C2-B2F3-450F-8EDF-B8AA38D4D5BE")]
    public enum SBInvoiceTabBits
    {
        SBInvoiceTab_Invoice = 1,
        SBInvoiceTab_LineItems = 2,
        SBInvoiceTab_PaymentsCredits = 4,
        SBInvoiceTab_AttributesNotes = 8
    }
}

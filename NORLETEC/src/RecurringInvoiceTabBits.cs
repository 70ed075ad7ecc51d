/*
 * Gives each recurring invoice tab a distinct bit from 1 to 16 so tabs combine by OR; all five
 * make 31.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("0DC86D82-5847-4924-B093-1971F24CFB75")]
    public enum RecurringInvoiceTabBits
    {
        RecurringInvoiceTab_RecurringInvoice = 1,
        RecurringInvoiceTab_Distributions = 2,
        RecurringInvoiceTab_Schedule = 4,
        RecurringInvoiceTab_Attributes = 8,
        RecurringInvoiceTab_Notes = 16
    }
}

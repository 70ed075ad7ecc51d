/*
 * Numbers the two child collections of an invoice, its attributes and its line items.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("B36BB88F-C3BD-4060-90E2-0C0F729FB606")]
    public enum ESBInvoiceChildren : int
    {
        SBINVOICES_CHILD_ATTRIBUTES = 1,
        SBINVOICES_child_LINEITEMS = 2
    }
}

/*
 * Numbers the two legend items of invoice activity, item status and print status.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("56888A6F-AC8E-46D0-B779-032699252658")]
    public enum ESBInvoiceActivityLegendItems : int
    {
        SBInvoiceActivityLegendItemItem_status = 1,
        SBInvoiceActivityLegendItemPrint_status = 2
    }
}

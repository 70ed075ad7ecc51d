/*
 * Defines the single legend item, status, for invoice line item activity.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("3B5918FC-E2F1-4241-8799-FB98E6CE894F")]
    public enum ESBInvoiceLIActLegendItems : int
    {
        SBInvoiceLIActLegendItemStatus = 1
    }
}

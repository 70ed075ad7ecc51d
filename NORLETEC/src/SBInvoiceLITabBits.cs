/*
 * Gives each invoice line item tab a distinct bit from 1 to 8; all four make 15.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("7D209031-7258-4F76-B723-AD366AEAAEE2")]
    public enum SBInvoiceLITabBits
    {
        SBInvoiceLITab_Transaction = 1,
        SBInvoiceLITab_GLDistribution = 2,
        SBInvoiceLITab_PaymentCredits = 4,
        SBInvoiceLITab_Notes = 8
    }
}

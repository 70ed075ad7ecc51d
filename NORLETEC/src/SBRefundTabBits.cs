/*
 * Gives each refund tab a distinct bit from 1 to 8; all four make 15.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("5C3B12EB-7E51-4695-8133-362F0DDF0901")]
    public enum SBRefundTabBits
    {
        SBRefundTab_Refund = 1,
        SBRefundTab_GLDistribution = 2,
        SBRefundTab_PaymentsCredits = 4,
        SBRefundTab_AttributesNotes = 8
    }
}

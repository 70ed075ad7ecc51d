/*
 * Gives each charge tab a distinct bit from 1 to 8 so tabs combine by OR; all four make 15.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("60D86775-8CD2-48FA-9907-521613D98349")]
    public enum SBChargeTabBits
    {
        SBChargeTab_Transaction = 1,
        SBChargeTab_GLDistribution = 2,
        SBChargeTab_PaymentCredits = 4,
        SBChargeTab_AttributesNotes = 8
    }
}

/*
 * Two options, 1 and 2, with a fixed interop Guid; the default value 0 matches neither of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("2BAFB3AE-8865-458B-85A3-7360C6717A95")]
    public enum EST_SBR_SB7_AutoDistPaymentBasedOn
    {
        staticentry_SBR_SB7_AutoDistPaymentBasedOn_PaymentDate = 1,
        staticentry_SBR_SB7_AutoDistPaymentBasedOn_LastStatement = 2,
    }
}

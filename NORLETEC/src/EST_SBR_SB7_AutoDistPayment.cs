/*
 * Two options valued 1 and 2 under a fixed interop Guid; 0 names neither member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("F2AD7BB3-4775-4764-8C7B-71A9EB4A867D")]
    public enum EST_SBR_SB7_AutoDistPayment
    {
        staticentry_SBR_SB7_AutoDistPayment_Evenly = 1,
        staticentry_SBR_SB7_AutoDistPayment_Proportionally = 2,
    }
}

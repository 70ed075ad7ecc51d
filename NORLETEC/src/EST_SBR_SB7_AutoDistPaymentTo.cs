/*
 * Declares three options valued 1 to 3 under a fixed interop Guid; an unset value of 0 names none
 * of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("8680E1BF-06A5-442F-8AE9-A312E9C77741")]
    public enum EST_SBR_SB7_AutoDistPaymentTo
    {
        staticentry_SBR_SB7_AutoDistPaymentTo_Students = 1,
        staticentry_SBR_SB7_AutoDistPaymentTo_IndOrg = 2,
        staticentry_SBR_SB7_AutoDistPaymentTo_Payer = 3,
    }
}

/*
 * Three options, 1 to 3, with a fixed interop Guid; since values are explicit, reordering members
 * leaves each number unchanged.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    
    [System.Runtime.InteropServices.Guid("4F967596-156D-4E2A-B3B2-0944715F0CA8")]
    public enum EST_SBR_SB_AutoApplyPayments
    {
        staticentry_SBR_SB_AutoApplyPayments_PerRecord = 1,
        staticentry_SBR_SB_AutoApplyPayments_Always = 2,
        staticentry_SBR_SB_AutoApplyPayments_Never = 3,
    }
}

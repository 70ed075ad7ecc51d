/*
 * Declares three options valued 1 to 3 under a fixed interop Guid; the default value 0 names none
 * of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("0AB6C066-69F4-4789-B021-0C8A6EE62BD6")]
    public enum EST_SBR_SB_AutoApplyCredits
    {
        staticentry_SBR_SB_AutoApplyCredits_PerRecord = 1,
        staticentry_SBR_SB_AutoApplyCredits_Always = 2,
        staticentry_SBR_SB_AutoApplyCredits_Never = 3,
    }
}

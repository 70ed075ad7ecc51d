/*
 * Declares three options numbered 1 to 3 under a fixed interop Guid; a default value of 0 matches
 * none of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("FA82AA9B-8BFD-458D-9541-13D4A821913B")]
    public enum EST_SBR_AR_GEN_ApplyToOwnersCharges
    {
        staticentry_SBR_AR_GEN_ApplyToOwnersCharges_WithOthers = 1,
        staticentry_SBR_AR_GEN_ApplyToOwnersCharges_BeforeOthers = 2,
        staticentry_SBR_AR_GEN_ApplyToOwnersCharges_AfterOthers = 3,
    }
}

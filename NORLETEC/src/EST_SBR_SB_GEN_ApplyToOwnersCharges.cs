/*
 * Declares three options valued 1 to 3 under a fixed interop Guid; a default value of 0 matches
 * none of them, so check it first.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    

    [System.Runtime.InteropServices.Guid("1D62857F-D671-4421-90DA-0BD69901C6BA")]
    public enum EST_SBR_SB_GEN_ApplyToOwnersCharges
    {
        staticentry_SBR_SB_GEN_ApplyToOwnersCharges_WithOthers = 1,
        staticentry_SBR_SB_GEN_ApplyToOwnersCharges_BeforeOthers = 2,
        staticentry_SBR_SB_GEN_ApplyToOwnersCharges_AfterOthers = 3,
    }
}

/*
 * Two choices, 1 and 2, under a fixed interop Guid; a default of 0 matches neither member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("42548511-C71A-43FA-BADA-E701F71B5600")]
    public enum EST_SBR_AR_GEN_AutoApplyTo
    {
        staticentry_SBR_AR_GEN_AutoApplyTo_OldestCharges = 1,
        staticentry_SBR_AR_GEN_AutoApplyTo_MostRecentCharges = 2,
    }
}

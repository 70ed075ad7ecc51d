/*
 * Two options, 1 and 2, with a fixed interop Guid; the enum default, 0, names neither.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("62E8FA13-243A-42AF-BC36-3B122E129766")]
    public enum EST_SBR_SB_GEN_AutoApplyTo
    {
        staticentry_SBR_SB_GEN_AutoApplyTo_OldestCharges = 1,
        staticentry_SBR_SB_GEN_AutoApplyTo_MostRecentCharges = 2,
    }
}

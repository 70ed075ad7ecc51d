/*
 * Lists three auto-apply choices valued 1 to 3 with a fixed interop Guid; the enum default, 0,
 * names no member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("F036F3A3-E725-464C-9A7A-1B0D9111182F")]
    public enum EST_SBR_AR_GEN_AutoApplyNewCredits
    {
        staticentry_SBR_AR_GEN_AutoApplyNewCredits_AsDefinedOnClient = 1,
        staticentry_SBR_AR_GEN_AutoApplyNewCredits_Always = 2,
        staticentry_SBR_AR_GEN_AutoApplyNewCredits_Never = 3,
    }
}

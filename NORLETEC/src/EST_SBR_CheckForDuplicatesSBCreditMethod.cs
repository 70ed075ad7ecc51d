/*
 * Defines two members valued 1 and 2 under a fixed interop Guid; a value of 0 names neither of
 * them here.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("35872F95-7880-455E-ACDC-DD25347ABE3C")]
    public enum EST_SBR_CheckForDuplicatesSBCreditMethod
    {
        staticentry_SBR_CheckForDuplicatesSBCreditMethod_WarnCredits = 1,
        staticentry_SBR_CheckForDuplicatesSBCreditMethod_DoNotAllowCredits = 2,
    }
}

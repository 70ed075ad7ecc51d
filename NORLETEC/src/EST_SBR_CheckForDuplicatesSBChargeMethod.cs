/*
 * Defines two members, 1 and 2, with a fixed interop Guid; the default value 0 matches neither of
 * these members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("3FCED651-8674-4613-BA0C-9A24276258AD")]
    public enum EST_SBR_CheckForDuplicatesSBChargeMethod
    {
        staticentry_SBR_CheckForDuplicatesSBChargeMethod_WarnCharges = 1,
        staticentry_SBR_CheckForDuplicatesSBChargeMethod_DoNotAllowCharges = 2,
    }
}

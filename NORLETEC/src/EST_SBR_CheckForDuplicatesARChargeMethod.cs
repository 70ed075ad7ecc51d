/*
 * Defines two members valued 1 and 2 under a fixed interop Guid; a value of 0 matches neither of
 * them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("A7EB897D-E55D-4664-93AF-8DE541B2BD33")]
    public enum EST_SBR_CheckForDuplicatesARChargeMethod
    {
        staticentry_SBR_CheckForDuplicatesARChargeMethod_WarnCharges = 1,
        staticentry_SBR_CheckForDuplicatesARChargeMethod_DoNotAllowCharges = 2,
    }
}

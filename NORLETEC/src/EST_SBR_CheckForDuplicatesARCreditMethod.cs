/*
 * Two members numbered 1 and 2 with a fixed interop Guid; since values are explicit, reordering
 * them keeps each number.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("A7EB897D-E55D-4664-93AF-6BE934B2BD44")]
    public enum EST_SBR_CheckForDuplicatesARCreditMethod
    {
        staticentry_SBR_CheckForDuplicatesARCreditMethod_WarnCredits = 1,
        staticentry_SBR_CheckForDuplicatesARCreditMethod_DoNotAllowCredits = 2,
    }
}

/*
 * Defines two members, 1 and 2, under a fixed interop Guid; a default value of 0 names neither of
 * them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("ED6393D5-4436-4595-858C-55D2F0D33BFB")]
    public enum EST_SBR_CheckForDuplicatesAPCreditMemoMethod
    {
        staticentry_SBR_CheckForDuplicatesMethod_WarnCreditMemos = 1,
        staticentry_SBR_CheckForDuplicatesMethod_DoNotAllowCreditMemos = 2,
    }
}

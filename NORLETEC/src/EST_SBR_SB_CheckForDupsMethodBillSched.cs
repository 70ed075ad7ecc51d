/*
 * Defines two options, 1 and 2, under a fixed interop Guid; values are explicit, so reordering the
 * members keeps their numbers.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("3BDC4BCB-E44B-4076-A24A-9CC9CC90ECDE")]
    public enum EST_SBR_SB_CheckForDupsMethodBillSched
    {
        staticentry_SBR_SB_CheckForDuplicatesMethodBillSched_Warn = 1,
        staticentry_SBR_SB_CheckForDuplicatesMethodBillSched_DoNotAllow = 2,
    }
}

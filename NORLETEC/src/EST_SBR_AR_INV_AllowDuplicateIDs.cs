/*
 * Two options numbered 1 and 2 under a fixed interop Guid; 0 matches neither member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("5C536EB4-E354-11D4-A79C-57A24A0444B4")]
    public enum EST_SBR_AR_INV_AllowDuplicateIDs
    {
        staticentry_SBR_AR_INV_AllowDuplicateIDs_Warn = 1,
        staticentry_SBR_AR_INV_AllowDuplicateIDs_DoNotAllow = 2,
    }
}

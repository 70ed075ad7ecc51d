/*
 * Two options, 1 and 2, with a fixed interop Guid; a default of 0 names neither.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("5C536EB4-E354-11D4-A79C-59B94F0333B4")]
    public enum EST_SBR_AR_RET_AllowDuplicateIDs
    {
        staticentry_SBR_AR_RET_AllowDuplicateIDs_Warn = 1,
        staticentry_SBR_AR_RET_AllowDuplicateIDs_DoNotAllow = 2,
    }
}

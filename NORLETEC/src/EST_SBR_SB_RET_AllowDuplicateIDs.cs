/*
 * Two options numbered 1 and 2 under a fixed interop Guid; an unset value of 0 names neither.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("B1B1BC8B-4C35-4765-A7DA-61B057C2197E")]
    public enum EST_SBR_SB_RET_AllowDuplicateIDs
    {
        staticentry_SBR_SB_RET_AllowDuplicateIDs_Warn = 1,
        staticentry_SBR_SB_RET_AllowDuplicateIDs_DoNotAllow = 2,
    }
}

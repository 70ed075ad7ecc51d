/*
 * Two options, 1 and 2, under a fixed interop Guid; 0 names neither.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("FF24DD3C-384E-4801-A519-6E1547E59ADB")]
    public enum EST_SBR_PY_BRULES_Hire
    {
        staticentry_SBR_PY_BRULES_Hire_OriginalDt = 1,
        staticentry_SBR_PY_BRULES_Hire_RecentDt = 2,
    }
}

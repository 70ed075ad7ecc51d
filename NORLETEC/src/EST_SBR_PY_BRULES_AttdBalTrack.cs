/*
 * Two options valued 1 and 2 under a fixed interop Guid; a default of 0 names neither.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("A811A3E1-FE88-4D49-9053-0A83F8E7403F")]
    public enum EST_SBR_PY_BRULES_AttdBalTrack
    {
        staticentry_SBR_PY_BRULES_AttdBalTrack_Days = 1,
        staticentry_SBR_PY_BRULES_AttdBalTrack_Hours = 2,
    }
}

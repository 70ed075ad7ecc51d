/*
 * Declares five options valued 0 to 4 under a fixed interop Guid; unlike the other enums here, its
 * default value is a named member, staticentry_SBR_PY_BRULES_ShowEntries_Zero.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("A42196E0-4C8B-4F02-A385-45860C4ED16C")]
    public enum EST_SBR_PY_BRULES_ShowEntries
    {
        staticentry_SBR_PY_BRULES_ShowEntries_Zero = 0,
        staticentry_SBR_PY_BRULES_ShowEntries_One = 1,
        staticentry_SBR_PY_BRULES_ShowEntries_Two = 2,
        staticentry_SBR_PY_BRULES_ShowEntries_Three = 3,
        staticentry_SBR_PY_BRULES_ShowEntries_Four = 4,
    }
}

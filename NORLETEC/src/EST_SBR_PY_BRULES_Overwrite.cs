/*
 * Two options numbered 1 and 2 under a fixed interop Guid; a default of 0 names neither.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("ED6B91BB-D98C-4026-BACD-3882357A2D78")]
    public enum EST_SBR_PY_BRULES_Overwrite
    {
        staticentry_SBR_PY_BRULES_Overwrite_Never = 1,
        staticentry_SBR_PY_BRULES_Overwrite_EachTime = 2,
    }
}

/*
 * Three options valued 1 to 3 under a fixed interop Guid; the default value 0 names none of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("AD57B936-C719-4DB2-AFC9-56E460CB81A1")]
    public enum EST_SBR_PY_BRULES_Fte
    {
        staticentry_SBR_PY_BRULES_Fte_Always = 1,
        staticentry_SBR_PY_BRULES_Fte_Ask = 2,
        staticentry_SBR_PY_BRULES_Fte_Never = 3,
    }
}

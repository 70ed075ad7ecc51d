/*
 * Three options, 1 to 3, under a fixed interop Guid; values are explicit, so reordering members
 * keeps each number.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("B76C8822-B5A8-413F-8E79-E7E7B56E5B5E")]
    public enum EST_SBR_PY_BRULES_AttdBalCheck
    {
        staticentry_SBR_PY_BRULES_AttdBalCheck_AlwaysAllow = 1,
        staticentry_SBR_PY_BRULES_AttdBalCheck_Warn = 2,
        staticentry_SBR_PY_BRULES_AttdBalCheck_Never = 3,
    }
}

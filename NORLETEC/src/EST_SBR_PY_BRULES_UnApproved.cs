/*
 * Two options, 1 and 2, with a fixed interop Guid; an unset value of 0 names neither.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("D98DE883-F6ED-40D1-B639-48D98CACEC56")]
    public enum EST_SBR_PY_BRULES_UnApproved
    {
        staticentry_SBR_PY_BRULES_UnApproved_Never = 1,
        staticentry_SBR_PY_BRULES_UnApproved_Always = 2,
    }
}

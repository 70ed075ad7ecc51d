/*
 * Two options valued 1 and 2 under a fixed interop Guid; the enum default, 0, matches neither
 * member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("525928CF-108D-44B4-89BA-47E45FC973D1")]
    public enum EST_SBR_PY_EMP_CheckForDuplicatesMethod
    {
        staticentry_SBR_PY_EMP_CheckForDuplicatesMethod_Warn = 1,
        staticentry_SBR_PY_EMP_CheckForDuplicatesMethod_DonotAllow = 2,
    }
}

/*
 * Two options valued 1 and 2 with a fixed interop Guid; an unset value of 0 names neither of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("E77623DC-1348-4961-980F-274F6C9C24D4")]
    public enum EST_SBR_SB_CheckForDupsMethodFinAid
    {
        staticentry_SBR_SB_CheckForDuplicatesMethodFinAid_Warn = 1,
        staticentry_SBR_SB_CheckForDuplicatesMethodFinAid_DoNotAllow = 2,
    }
}

/*
 * Two options numbered 1 and 2 with a fixed interop Guid; the enum default, 0, matches neither
 * member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("9503683D-0977-414C-9348-50405201DA91")]
    public enum EST_SBR_SB_CheckForDupsMethodAdvDep
    {
        staticentry_SBR_SB_CheckForDuplicatesMethodAdvDep_Warn = 1,
        staticentry_SBR_SB_CheckForDuplicatesMethodAdvDep_DoNotAllow = 2,
    }
}

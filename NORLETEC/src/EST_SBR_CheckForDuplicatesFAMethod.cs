/*
 * Defines two members, 1 and 2, under a fixed interop Guid; a default of 0 matches neither.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("A7EB897D-E55D-4664-93AF-7CE145A1AE66")]
    public enum EST_SBR_CheckForDuplicatesFAMethod
    {
        staticentry_SBR_CheckForDuplicatesMethod_WarnAssets = 1,
        staticentry_SBR_CheckForDuplicatesMethod_DoNotAllowAssets = 2,
    }
}

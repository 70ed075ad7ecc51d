/*
 * Two options, 1 and 2, under a fixed interop Guid; a default value of 0 names neither of them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("287EA891-2F95-4203-99FF-4B169FDFBDC5")]
    public enum EST_SBR_SB_CheckForDuplicatesStudent
    {
        staticentry_SBR_SB_CheckForDuplicatesStudent_Warn = 1,
        staticentry_SBR_SB_CheckForDuplicatesStudent_Never = 2,
    }
}

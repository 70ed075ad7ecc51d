/*
 * Two options, 1 and 2, under a fixed interop Guid; the default value 0 matches neither of these
 * members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("39FE72EA-F1EF-4639-93A9-C0CECBF5A1F0")]
    public enum EST_SBR_SB_CheckForDupsMethodTRP
    {
        staticentry_SBR_SB_CheckForDuplicatesMethodTRP_Warn = 1,
        staticentry_SBR_SB_CheckForDuplicatesMethodTRP_DoNotAllow = 2,
    }
}

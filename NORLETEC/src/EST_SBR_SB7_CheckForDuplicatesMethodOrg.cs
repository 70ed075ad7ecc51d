/*
 * Two members numbered 1 and 2 with a fixed interop Guid; the enum default, 0, matches neither of
 * them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("AB93217F-D4A5-41BC-A593-814C82C4BA9F")]
    public enum EST_SBR_SB7_CheckForDuplicatesMethodOrg
    {
        staticentry_SBR_SB7_CheckForDuplicatesMethod_WarnOrg = 1,
        staticentry_SBR_SB7_CheckForDuplicatesMethod_DoNotAllowOrg = 2,
    }
}

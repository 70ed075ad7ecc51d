/*
 * Two options valued 1 and 2 with a fixed interop Guid; the default value 0 matches neither of
 * them.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("8BC26E7B-7F79-4858-9848-3ED28B160F85")]
    public enum EST_SBR_SB_GEN_HideTransOnStatements
    {
        staticentry_SBR_SB_GEN_HideTransOnStatements_DoNotAllow = 1,
        staticentry_SBR_SB_GEN_HideTransOnStatements_Allow = 2,
    }
}

/*
 * Two options valued 1 and 2 under a fixed interop Guid; an unset value, 0, matches neither
 * member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("C0293C38-7744-4B89-A387-D5F3A7B28465")]
    public enum EST_SBR_AR_GEN_HideTransOnStatements
    {
        staticentry_SBR_AR_GEN_HideTransOnStatements_DoNotAllow = 1,
        staticentry_SBR_AR_GEN_HideTransOnStatements_Allow = 2,
    }
}

/*
 * Three choices valued 1 to 3 with a fixed Guid; values are explicit, so reordering members keeps
 * their numbers.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("C0293C38-7744-4B89-A387-D5F37AB82465")]
    public enum EST_SBR_AR_GEN_EnteringNewCharges
    {
        staticentry_SBR_AR_GEN_EnteringNewCharges_Always = 1,
        staticentry_SBR_AR_GEN_EnteringNewCharges_Never = 2,
        staticentry_SBR_AR_GEN_EnteringNewCharges_Ask = 3,
    }
}

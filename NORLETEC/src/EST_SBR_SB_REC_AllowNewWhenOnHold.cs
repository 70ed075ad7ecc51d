/*
 * Two options, 1 and 2, with a fixed interop Guid; the enum default, 0, matches neither member.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("0C05BEB4-1824-4C2E-A58E-4F5C1AFD3594")]
    public enum EST_SBR_SB_REC_AllowNewWhenOnHold
    {
        staticentry_SBR_SB_REC_AllowNewWhenOnHold_Never = 1,
        staticentry_SBR_SB_REC_AllowNewWhenOnHold_Ask = 2,
    }
}

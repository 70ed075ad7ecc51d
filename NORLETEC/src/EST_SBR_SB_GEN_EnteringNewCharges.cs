/*
 * Three options, 1 to 3, under a fixed interop Guid; values are explicit, so reordering the
 * members keeps their numbers.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    
    [System.Runtime.InteropServices.Guid("3F6723A8-4434-4A89-889A-AE312631D5CF")]
    public enum EST_SBR_SB_GEN_EnteringNewCharges
    {
        staticentry_SBR_SB_GEN_EnteringNewCharges_Always = 1,
        staticentry_SBR_SB_GEN_EnteringNewCharges_Never = 2,
        staticentry_SBR_SB_GEN_EnteringNewCharges_Ask = 3,
    }
}

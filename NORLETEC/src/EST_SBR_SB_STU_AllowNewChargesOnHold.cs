/*
 * Declares three options, 1 to 3, under a fixed interop Guid; values are explicit, so reordering
 * the members leaves each number unchanged.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("09FEC610-EEFF-40D1-8DBA-F2CEFD972687")]
    public enum EST_SBR_SB_STU_AllowNewChargesOnHold
    {
        staticentry_SBR_SB_STU_AllowNewChargesOnHold_Always = 1,
        staticentry_SBR_SB_STU_AllowNewChargesOnHold_Never = 2,
        staticentry_SBR_SB_STU_AllowNewChargesOnHold_Ask = 3,
    }
}

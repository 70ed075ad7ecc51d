/*
 * Declares three options, 1 to 3, under its own Guid; its member names match another enum's, but
 * being a separate type, converting between the two needs a cast.
 */
#pragma warning disable 1591

namespace NORLETEC
{

    [System.Runtime.InteropServices.Guid("57F8F63F-9616-4C34-83B5-2A15A34019E1")]
    public enum EST_SBR_SB_AllowNewChargesOnHoldOrg
    {
        staticentry_SBR_SB7_AllowNewChargesOnHoldOrg_Always = 1,
        staticentry_SBR_SB7_AllowNewChargesOnHoldOrg_Never = 2,
        staticentry_SBR_SB7_AllowNewChargesOnHoldOrg_Ask = 3,
    }
}

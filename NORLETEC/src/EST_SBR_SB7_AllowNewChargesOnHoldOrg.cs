/*
 * Declares three options, 1 to 3, and, unlike the other enums here, sets no Guid attribute.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    public enum EST_SBR_SB7_AllowNewChargesOnHoldOrg
    {
        staticentry_SBR_SB7_AllowNewChargesOnHoldOrg_Always = 1,
        staticentry_SBR_SB7_AllowNewChargesOnHoldOrg_Never = 2,
        staticentry_SBR_SB7_AllowNewChargesOnHoldOrg_Ask = 3,
    }
}

/*
 * Declares three options numbered 1 to 3 under a fixed interop Guid; a default value of 0 matches
 * none of these members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("0F26F359-8F28-4767-86D1-C58B9DC22B2A")]
    public enum EST_SBR_SB7_AllowNewChargesOnHoldInd
    {
        staticentry_SBR_SB7_AllowNewChargesOnHoldInd_Always = 1,
        staticentry_SBR_SB7_AllowNewChargesOnHoldInd_Never = 2,
        staticentry_SBR_SB7_AllowNewChargesOnHoldInd_Ask = 3,
    }
}

/*
 * Three options valued 1 to 3 with a fixed interop Guid; a default value of 0 names none of these
 * three members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("7D9C216A-A816-43A9-89C5-555A5F559A91")]
    public enum EST_SBR_SB7_ExceedCreditLimitsOrg
    {
        staticentry_SBR_SB7_ExceedCreditLimitsOrg_Always = 1,
        staticentry_SBR_SB7_ExceedCreditLimitsOrg_Never = 2,
        staticentry_SBR_SB7_ExceedCreditLimitsOrg_Ask = 3,
    }
}

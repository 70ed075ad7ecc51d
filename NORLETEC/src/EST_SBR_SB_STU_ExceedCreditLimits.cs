/*
 * Three options valued 1 to 3 with a fixed interop Guid; the enum default, 0, names none of these
 * three members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("C9B6297B-0FF9-495F-938D-47B861FDF876")]
    public enum EST_SBR_SB_STU_ExceedCreditLimits
    {
        staticentry_SBR_SB_STU_ExceedCreditLimits_Always = 1,
        staticentry_SBR_SB_STU_ExceedCreditLimits_Never = 2,
        staticentry_SBR_SB_STU_ExceedCreditLimits_Ask = 3,
    }
}

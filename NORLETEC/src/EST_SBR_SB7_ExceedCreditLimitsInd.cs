/*
 * Declares three options, 1 to 3, under a fixed interop Guid; values are explicit, so reordering
 * the members keeps their numbers.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("BFC73FDC-D0D6-4F68-9DA2-CA695CFA61A4")]
    public enum EST_SBR_SB7_ExceedCreditLimitsInd
    {
        staticentry_SBR_SB7_ExceedCreditLimitsInd_Always = 1,
        staticentry_SBR_SB7_ExceedCreditLimitsInd_Never = 2,
        staticentry_SBR_SB7_ExceedCreditLimitsInd_Ask = 3,
    }
}

/*
 * Declares seven options valued 1 to 7 under a fixed interop Guid, with 0 left unnamed.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("EBC08609-32C2-4C52-BFFD-EE39D3771DC5")]
    public enum EST_SBR_FA_GEN_OverBudgetWarning
    {
        /// <summary>
        /// Numbers are explicit and contiguous from 1, so appending a new member as 8 leaves the
        /// values of the existing members unchanged.
        /// </summary>
        staticentry_SBR_FA_GEN_OverBudgetWarning_AllowOBSpendingAndDoNotWarn = 1,
        staticentry_SBR_FA_GEN_OverBudgetWarning_WarnIfOBforFYorPeriod = 2,
        staticentry_SBR_FA_GEN_OverBudgetWarning_WarnIfOBforFY = 3,
        staticentry_SBR_FA_GEN_OverBudgetWarning_WarnIfOBforPeriod = 4,
        staticentry_SBR_FA_GEN_OverBudgetWarning_DoNotAllowOBSpending = 5,
        staticentry_SBR_FA_GEN_OverBudgetWarning_DoNotAllowPeriodOBSpending = 6,
        staticentry_SBR_FA_GEN_OverBudgetWarning_DoNotAllowFYOBSpending = 7,
    }
}

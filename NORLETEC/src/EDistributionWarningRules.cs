/*
 * Distribution warning rule codes under a fixed COM GUID, numbered 1 to 9 and then 20 to 23.
 * Values 10 to 19 name no member.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("83AF308F-168A-48A0-B2AF-14E79C048AF6")]
    public enum EDistributionWarningRules
    {
        EDistributionWarningRules_NoAmountSpecified = 1,
        EDistributionWarningRules_CreateDebitAccount = 2,
        EDistributionWarningRules_CreateCreditAccount = 3,
        EDistributionWarningRules_CreateInterfundDebitAccount = 4,
        EDistributionWarningRules_CreateInterfundCreditAccount = 5,
        EDistributionWarningRules_WarnOverExpendituresForAccountwithNoBudget = 6,
        EDistributionWarningRules_WarnOverExpendituresForProjectwithNoBudget = 7,
        EDistributionWarningRules_WarnOverBudgetSpendingForAccounts = 8,
        EDistributionWarningRules_WarnOverBudgetSpendingForProjects = 9,
        /// <summary>
        /// Warnings 6 to 9 match rule codes 6 to 9 in name, but after that the numbers part. Cash
        /// account is 11 as a rule and 20 as a warning, and the two grant checks swap order (14 and
        /// 15 as rules, 22 and 21 as warnings). So a warning code cannot be computed from a rule
        /// code.
        /// </summary>
        EDistributionWarningRules_WarnCashAccountUsed = 20,
        EDistributionWarningRules_WarnOverBudgetSpendingForGrants = 21,
        EDistributionWarningRules_WarnOverExpendituresForGrantwithNoBudget = 22,
        EDistributionWarningRules_WarnAllowManualJEToDefSumAccts = 23
    }
}

/*
 * Distribution rule codes under a fixed COM GUID, with eighteen names but only sixteen distinct
 * values from 1 to 16. Values 1 and 3 each carry two names, one of which is hidden with FHidden.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("DAC6CE74-9EE4-4270-809A-7FE35CDB8315")]
    public enum EDistributionRules
    {
        /// <summary>
        /// Shares 1 with ValidPrimary_Account, so both names convert to the same number and
        /// ToString on 1 may return either name.
        /// </summary>
        [TypeLibVar((short)TypeLibVarFlags.FHidden)] Distribution_rul_ValidDebit_Account = 1,
        Distribution_rul_ValidPrimary_Account = 1,
        Distribution_rul_ValidAccountRequirements = 2,
        /// <summary>
        /// Shares 3 with ValidSecondary_Account, so a C# switch can list only one name of the pair,
        /// because both would be the same case label.
        /// </summary>
        [TypeLibVar((short)TypeLibVarFlags.FHidden)] Distribution_rul_ValidCredit_Account = 3,
        Distribution_rul_ValidSecondary_Account = 3,
        Distribution_rul_ValidInterfundDebit_Account = 4,
        Distribution_rul_ValidInterfundCredit_Account = 5,
        Distribution_rul_neverAllowOverExpendituresForAccountwithNoBudget = 6,
        Distribution_rul_neverAllowOverExpendituresForProjectwithNoBudget = 7,
        Distribution_rul_neverAllowOverBudgetSpendingForAccounts = 8,
        Distribution_rul_neverAllowOverBudgetSpendingForProjects = 9,
        Distribution_rul_ActiveAccountAndProject = 10,
        Distribution_rul_CashAccountUsed = 11,
        Distribution_rul_ValidSegmentCombination = 12,
        Distribution_rul_ValidProjAcctRestrictions = 13,
        Distribution_rul_neverAllowOverExpendituresForGrantwithNoBudget = 14,
        Distribution_rul_neverAllowOverBudgetSpendingForGrants = 15,
        Distribution_rul_neverAllowManualJEToDefSumAccts = 16
    }
}

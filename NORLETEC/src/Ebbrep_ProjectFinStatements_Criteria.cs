/*
 * Numbers criteria for project financial statements. ReportName and OutputQuery take positive
 * values and every other member takes a negative value from -1 down to -50. The negatives are not
 * contiguous: -29 to -32 and -34 to -45 are unused here.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies criterion for the project financial statement reports.
    /// </summary>
    [Guid("3A62C76C-2249-4ECD-ACB9-EC0944BE4FC5")]
    public enum Ebbrep_ProjectFinStatements_Criteria
    {
        gartaDex_ProjectFinStatements_Criteria_ReportName = 1,
        gartaDex_ProjectFinStatements_Criteria_OutputQuery = 2,
        /// <summary>
        /// StatementType and DetailLevel at -1 and -2 are the negatives of their General-tab
        /// control values. That sign pairing does not hold for every member.
        /// </summary>
        gartaDex_ProjectFinStatements_Criteria_StatementType = -1,
        gartaDex_ProjectFinStatements_Criteria_DetailLevel = -2,
        gartaDex_ProjectFinStatements_Criteria_SecondaryDetailLevel = -3,
        gartaDex_ProjectFinStatements_Criteria_IncludeSecondaryDetailLevel = -4,
        gartaDex_ProjectFinStatements_Criteria_PrintStatementSeparately = -5,
        /// <summary>
        /// IncludeInactive is -6 here, while the General-tab control and specific parameter put
        /// IncludeInactive at 7 and IncludeNoActivityZeroBalance at 6. Flipping a sign therefore
        /// does not convert these two between enums.
        /// </summary>
        gartaDex_ProjectFinStatements_Criteria_IncludeInactive = -6,
        gartaDex_ProjectFinStatements_Criteria_IncludeNoActivityZeroBalance = -7,
        gartaDex_ProjectFinStatements_Criteria_IncludeNoActivityWithBalance = -8,
        /// <summary>
        /// ShowTotalNSD, ShowBeginEndBalance and BudgetAccountDetail at -9 to -11 mirror specific
        /// parameters 9 to 11 and detail controls 1 to 3.
        /// </summary>
        gartadex_ProjectFinStatements_Criteria_ShowTotalNSD = -9,
        gartadex_ProjectFinStatements_Criteria_ShowBeginEndBalance = -10,
        gartadex_ProjectFinStatements_Criteria_BudgetAccountDetail = -11,
        gartadex_ProjectFinStatements_Criteria_AccountSecurity = -12,
        gartadex_ProjectFinStatements_Criteria_ProjectSecurity = -13,
        gartaDex_ProjectFinStatements_Criteria_Funds = -14,
        gartaDex_ProjectFinStatements_Criteria_Accountcodes = -15,
        gartaDex_ProjectFinStatements_Criteria_Accounts = -16,
        gartaDex_ProjectFinStatements_Criteria_AccountAttributes = -17,
        gartaDex_ProjectFinStatements_Criteria_Projects = -18,
        gartaDex_ProjectFinStatements_Criteria_ProjectAttributes = -19,
        gartaDex_ProjectFinStatements_Criteria_TransactionAttributes = -20,
        gartaDex_ProjectFinStatements_Criteria_Classes = -21,
        gartaDex_ProjectFinStatements_Criteria_Journals = -22,
        gartaDex_ProjectFinStatements_Criteria_NotYetPostedTrans = -23,
        gartaDex_ProjectFinStatements_Criteria_CashFlowCodes = -24,
        gartaDex_ProjectFinStatements_Criteria_WorkingCapitalCodes = -25,
        gartadex_ProjectFinStatements_Criteria_ColumnCriteria = -26,
        gartadex_ProjectFinStatements_Criteria_ColumnFilters = -27,
        gartaDex_ProjectFinStatements_Criteria_TranCodes = -28,
        gartaDex_ProjectFinStatements_Criteria_AcctSegments = -33,
        gartadex_ProjectFinStatements_Criteria_ProjectTypes = -46,
        gartadex_ProjectFinStatements_Criteria_ProjectStatus = -47,
        gartadex_ProjectFinStatements_Criteria_ProjectDivision = -48,
        gartadex_ProjectFinStatements_Criteria_ProjectDepartment = -49,
        gartadex_ProjectFinStatements_Criteria_ProjectLocation = -50,
    }
}

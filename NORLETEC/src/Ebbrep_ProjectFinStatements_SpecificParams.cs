/*
 * Numbers eleven project financial statement parameters 1–11. The first eight match the
 * General-tab controls value for value, and 9–11 hold the three detail options that the
 * detail-control enum numbers 1–3.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QReps for the project financial statements.
    /// </summary>
    [Guid("6B9FA975-A3A2-4054-9150-95F639D6FE5E")]
    public enum Ebbrep_ProjectFinStatements_SpecificParams
    {
        gartaDex_ProjectFinStatements_StatementType = 1,
        gartaDex_ProjectFinStatements_PrimaryDetailLevel = 2,
        gartaDex_ProjectFinStatements_SecondaryDetailLevel = 3,
        gartaDex_ProjectFinStatements_IncludeSecondaryDetailLevel = 4,
        gartaDex_ProjectFinStatements_PrintStatementSeparately = 5,
        gartaDex_ProjectFinStatements_IncludeNoActivityZeroBalance = 6,
        gartaDex_ProjectFinStatements_IncludeInactive = 7,
        gartaDex_ProjectFinStatements_IncludeNoActivityWithBalance = 8,
        /// <summary>
        /// A detail option's parameter number is its detail-control value plus eight, for example
        /// ShowBeginEndBalance control 2 becomes parameter 10.
        /// </summary>
        gartadex_ProjectFinStatements_ShowTotalNSD = 9,
        gartadex_ProjectFinStatements_ShowBeginEndBalance = 10,
        gartadex_ProjectFinStatements_BudgetAccountDetail = 11,
    }
}

using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies the detail controls on the General tab.
    /// </summary>
    [Guid("0335D3FA-53D6-419D-B252-00EBC98647C1")]
    public enum Ebbrep_ProjectFinStatements_DetailControls
    {
        /// <summary>
        /// Numbered 1 to 3, while the same settings are 9 to 11 in SpecificParams.
        /// </summary>
        gartadex_ProjectFinStatements_DetailControls_ShowTotalNSD = 1,
        gartadex_ProjectFinStatements_DetailControls_ShowBeginEndBalance = 2,
        gartadex_ProjectFinStatements_DetailControls_BudgetAccountDetail = 3,
    }
}

using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies types of budget reports.
    /// </summary>
    [Guid("4A2ADD27-89BB-4301-ABAB-DE4DD0D21E5A")]
    public enum Ebbrep_ProjectBudgetShowOptions
    {
        /// <summary>
        /// Only two budget report types are defined, starting at 1.
        /// </summary>
        gartadex_ProjectBudgetShowOption_AccountDetail = 1,
        gartadex_ProjectBudgetShowOption_TotalExpense = 2,
    }
}

/*
 * Numbers thirteen project distribution parameters 1–13. Report format comes first, then two date
 * filters as combo, start and end at 2–4 and 5–7, and an adjustments flag. Distribution and totals
 * flags follow, each followed by a characteristics value.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QReps for the Project Distributions reports.
    /// </summary>
    [Guid("472DCBBC-46AB-44A5-B9E8-02D9066B189E")]
    public enum Ebbrep_ProjectDist_SpecificParams
    {
        gartadex_ProjectDist_ReportFormat = 1,
        gartadex_ProjectDist_DateCombo_TransactionDate = 2,
        gartadex_ProjectDist_StartDate_TransactionDate = 3,
        gartadex_ProjectDist_EndDate_TransactionDate = 4,
        gartadex_ProjectDist_DateCombo_PostDate = 5,
        gartadex_ProjectDist_StartDate_PostDate = 6,
        gartadex_ProjectDist_EndDate_PostDate = 7,
        gartadex_ProjectDist_IncludeAdjustments = 8,
        gartadex_ProjectDist_ShowDist = 9,
        gartadex_ProjectDist_Characteristics = 10,
        gartadex_ProjectDist_ShowTotals = 11,
        gartadex_ProjectDist_GTCharacteristics = 12,
        /// <summary>
        /// This flag sits at 13, after GTCharacteristics, not beside Characteristics at 10.
        /// </summary>
        gartadex_ProjectDist_ShowCharacteristicInMainReportBody = 13,
    }
}

using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QParams for the purchase order reports.
    /// </summary>
    [Guid("CCA607A9-331C-4444-81F1-140100609F56")]
    public enum Ebbrep_OpenPO_SpecificParams
    {
        /// <summary>
        /// The date type, start and end values stay consecutive after the format option.
        /// </summary>
        gartadex_OpenPO_ReportFormat = 1,
        gartadex_OpenPO_PODateType = 2,
        gartadex_OpenPO_POStartDate = 3,
        gartadex_OpenPO_POEndDate = 4,
    }
}

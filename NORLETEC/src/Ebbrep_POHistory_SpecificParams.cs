using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies the QParams for the purchase order reports.
    /// </summary>
    [Guid("43012A12-E33D-4B68-B808-F3F4B132E7E1")]
    public enum Ebbrep_POHistory_SpecificParams
    {
        /// <summary>
        /// Same date type, start and end layout as the other purchase order date filters.
        /// </summary>
        gartadex_POHistory_PODateType = 1,
        gartadex_POHistory_POStartDate = 2,
        gartadex_POHistory_POEndDate = 3,
    }
}

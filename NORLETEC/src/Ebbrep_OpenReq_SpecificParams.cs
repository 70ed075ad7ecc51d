using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QParams for the Purchaser Backorder Report.
    /// </summary>
    [Guid("53EDC6A0-9061-46B5-8C68-84BE5E9F6A92")]
    public enum Ebbrep_OpenReq_SpecificParams
    {
        /// <summary>
        /// Like the Open PO parameters but with no report format, so the date type here is 1 rather
        /// than 2.
        /// </summary>
        gartadex_OpenReq_PODateType = 1,
        gartadex_OpenReq_POStartDate = 2,
        gartadex_OpenReq_POEndDate = 3,
    }
}

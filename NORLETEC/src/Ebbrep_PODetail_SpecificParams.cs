/*
 * Numbers fifteen purchase-order detail parameters: three date filters of type, start and end at
 * 1–3, 4–6 and 7–9, then line-item, distribution, totals and requisition options at 10–15.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QParams for the purchase order reports.
    /// </summary>
    [Guid("90161F2F-A79D-48A0-A79E-253B67CDCDD2")]
    public enum Ebbrep_PODetail_SpecificParams
    {
        /// <summary>
        /// Member names mix POdetail and PODetail casing, so any lookup by name must match each
        /// member's exact spelling.
        /// </summary>
        gartadex_POdetail_PODateType = 1,
        gartadex_PODetail_POStartDate = 2,
        gartadex_POdetail_POEndDate = 3,
        gartadex_PODetail_ProDateType = 4,
        gartadex_PODetail_ProStartDate = 5,
        gartadex_POdetail_ProEndDate = 6,
        gartadex_PODetail_ReqDateType = 7,
        gartadex_PODetail_ReqStartDate = 8,
        gartadex_POdetail_ReqEndDate = 9,
        gartadex_POdetail_LineItemOption = 10,
        gartadex_POdetail_ShowDistribution = 11,
        gartadex_POdetail_ShowGrandTotals = 12,
        gartadex_PODetail_DistCharacteristics = 13,
        gartadex_PODetail_GTCharacteristics = 14,
        gartadex_PODetail_ShowReqInfo = 15,
    }
}

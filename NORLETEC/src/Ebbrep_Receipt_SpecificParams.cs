/*
 * Numbers ten receipt report parameters 1–10. Report format comes first, then a receipt date
 * filter as type, start and end at 2–4, four display flags at 5–8, and finally the requisition
 * item sort field and its order.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies QReps for the receipts report.
    /// </summary>
    [Guid("A175D7A7-D572-41CC-8CD6-713224182644")]
    public enum Ebbrep_Receipt_SpecificParams
    {
        gartadex_Receipt_ReportFormat = 1,
        gartadex_Receipt_ReceiptDateType = 2,
        gartadex_Receipt_ReceiptStartDate = 3,
        gartadex_Receipt_ReceiptEndDate = 4,
        gartadex_Receipt_IncludeNoInvoices = 5,
        gartadex_Receipt_PrintSerialNumbers = 6,
        gartadex_Receipt_ShowLineItemInfo = 7,
        gartadex_Receipt_ShowReqItemInfo = 8,
        gartadex_Receipt_ReqItemSort = 9,
        gartadex_Receipt_ReqItemSortOrder = 10,
    }
}

/*
 * Numbers 48 purchase order report criteria contiguously from 1 to 48. The order is an include
 * filter, three date filters, status and format, then signature, logo, layout, address, copy,
 * message, alignment and organization settings.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies the order and name of each Specific criteria that the Purchase
    /// Orders report uses.
    /// </summary>
    [Guid("AD4DD2A6-2BEF-4E6D-B12E-BB9BB1C1DC08")]
    public enum Ebbrep_PurchaseOrders_SpecificParams
    {
        gartadex_PurchaseOrders_IncludePO = 1,
        /// <summary>
        /// Each date filter takes three consecutive values, a combo then start and end dates: order
        /// 2–4, create 5–7 and change 8–10.
        /// </summary>
        gartadex_PurchaseOrders_OrderDateCombo = 2,
        gartadex_PurchaseOrders_OrderStartDate = 3,
        gartadex_PurchaseOrders_OrderEndDate = 4,
        gartadex_PurchaseOrders_CreateDateCombo = 5,
        gartadex_PurchaseOrders_CreateStartDate = 6,
        gartadex_PurchaseOrders_CreateEndDate = 7,
        gartadex_PurchaseOrders_ChangeDateCombo = 8,
        gartadex_PurchaseOrders_ChangeStartDate = 9,
        gartadex_PurchaseOrders_ChangeEndDate = 10,
        gartadex_PurchaseOrders_POStatus = 11,
        gartadex_PurchaseOrders_Format = 12,
        /// <summary>
        /// UseSignature and Signature sit at 13–14, while the second signature and the
        /// two-signature switch sit at 47–48, so signature settings are not one contiguous range.
        /// </summary>
        gartadex_PurchaseOrders_UseSignature = 13,
        gartadex_PurchaseOrders_Signature = 14,
        gartadex_PurchaseOrders_PrintLogo = 15,
        gartadex_PurchaseOrders_LogoName = 16,
        gartadex_PurchaseOrders_LogoSize = 17,
        gartadex_PurchaseOrders_Spacing = 18,
        gartadex_PurchaseOrders_GrayLineItem = 19,
        gartadex_PurchaseOrders_GrayHeading = 20,
        gartadex_PurchaseOrders_BillTo = 21,
        gartadex_PurchaseOrders_Address = 22,
        gartadex_PurchaseOrders_ShipTo = 23,
        gartadex_PurchaseOrders_USPS = 24,
        gartadex_PurchaseOrders_Phone = 25,
        gartadex_PurchaseOrders_Fax = 26,
        gartadex_PurchaseOrders_Email = 27,
        gartadex_PurchaseOrders_NumCopies = 28,
        gartadex_PurchaseOrders_Collate = 29,
        gartadex_PurchaseOrders_Header = 30,
        /// <summary>
        /// Seven message entries occupy 31–37, from regular through drop ship.
        /// </summary>
        gartadex_PurchaseOrders_RegularMsg = 31,
        gartadex_PurchaseOrders_BlanketMsg = 32,
        gartadex_PurchaseOrders_RegFromBlanketMsg = 33,
        gartadex_PurchaseOrders_ReprintMsg = 34,
        gartadex_PurchaseOrders_CancellationMsg = 35,
        gartadex_PurchaseOrders_ChangeMsg = 36,
        gartadex_PurchaseOrders_DropShipMsg = 37,
        /// <summary>
        /// Alignment takes two direction-and-units pairs at 38–41, vertical first.
        /// </summary>
        gartadex_PurchaseOrders_VerticalAlign = 38,
        gartadex_PurchaseOrders_VerticalUnits = 39,
        gartadex_PurchaseOrders_HorizontalAlign = 40,
        gartadex_PurchaseOrders_HorizontalUnits = 41,
        gartadex_PurchaseOrders_ControlReportID = 42,
        gartadex_PurchaseOrders_ABNNumber = 43,
        /// <summary>
        /// Organization address settings at 44–46 follow the control report and ABN entries.
        /// </summary>
        gartadex_PurchaseOrders_ShowOrgAddress = 44,
        gartadex_PurchaseOrders_OrgName = 45,
        gartadex_PurchaseOrders_OrgAddress = 46,
        gartadex_PurchaseOrders_Signature2 = 47,
        gartadex_PurchaseOrders_ShowTwoSignatures = 48,
    }
}

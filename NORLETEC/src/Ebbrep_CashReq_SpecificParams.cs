/*
 * Numbers eighteen cash requirement settings from 1 to 18 without gaps, under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("6F858072-82D5-4D90-A83A-A1D3E1F667A6")]
  public enum Ebbrep_CashReq_SpecificParams
  {
    /// <summary>
    /// Dates come in triples of consecutive values, in the order DateCombo, StartDate, EndDate: 1
    /// to 3 for showing invoices, 6 to 8 for discounts, 9 to 11 for invoice date, 12 to 14 for post
    /// date and 15 to 17 for due date.
    /// </summary>
    gartadex_CashReq_DateCombo_ShowInvoices = 1,
    gartadex_CashReq_StartDate_ShowInvoices = 2,
    gartadex_CashReq_EndDate_ShowInvoices = 3,
    /// <summary>
    /// BaseOpenDateOn and IncludeScheduled sit between the first two triples, at 4 and 5.
    /// </summary>
    gartadex_CashReq_BaseOpenDateOn = 4,
    gartadex_CashReq_IncludeScheduled = 5,
    gartadex_CashReq_DateCombo_CalcDiscounts = 6,
    gartadex_CashReq_StartDate_CalcDiscounts = 7,
    gartadex_CashReq_EndDate_CalcDiscounts = 8,
    gartadex_CashReq_DateCombo_InvoiceDate = 9,
    gartadex_CashReq_StartDate_InvoiceDate = 10,
    gartadex_CashReq_EndDate_InvoiceDate = 11,
    gartadex_CashReq_DateCombo_PostDate = 12,
    gartadex_CashReq_StartDate_PostDate = 13,
    gartadex_CashReq_EndDate_PostDate = 14,
    gartadex_CashReq_DateCombo_DueDate = 15,
    gartadex_CashReq_StartDate_DueDate = 16,
    gartadex_CashReq_EndDate_DueDate = 17,
    gartadex_CashReq_IncludeExpireInDueDate = 18,
  }
}

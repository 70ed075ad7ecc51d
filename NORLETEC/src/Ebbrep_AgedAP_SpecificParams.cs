/*
 * Numbers twenty aged payables settings from 1 to 20 without gaps, under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("BFBA6EF7-BF3B-4DD6-AECD-1F5158D875CA")]
  public enum Ebbrep_AgedAP_SpecificParams
  {
    gartadex_AgedAP_ReportFormat = 1,
    gartadex_AgedAP_IncludeInvDiscounts = 2,
    /// <summary>
    /// Five dates each take three consecutive values, in the order DateCombo, StartDate, EndDate:
    /// as-of 3 to 5, discount calculation 6 to 8, invoice 9 to 11, post 12 to 14 and due 15 to 17.
    /// </summary>
    gartadex_AgedAP_DateCombo_AsOf = 3,
    gartadex_AgedAP_StartDate_AsOf = 4,
    gartadex_AgedAP_EndDate_AsOf = 5,
    gartadex_AgedAP_DateCombo_CalcDiscounts = 6,
    gartadex_AgedAP_StartDate_CalcDiscounts = 7,
    gartadex_AgedAP_EndDate_CalcDiscounts = 8,
    gartadex_AgedAP_DateCombo_InvoiceDate = 9,
    gartadex_AgedAP_StartDate_InvoiceDate = 10,
    gartadex_AgedAP_EndDate_InvoiceDate = 11,
    gartadex_AgedAP_DateCombo_PostDate = 12,
    gartadex_AgedAP_StartDate_PostDate = 13,
    gartadex_AgedAP_EndDate_PostDate = 14,
    gartadex_AgedAP_DateCombo_DueDate = 15,
    gartadex_AgedAP_StartDate_DueDate = 16,
    gartadex_AgedAP_EndDate_DueDate = 17,
    gartadex_AgedAP_IncludeExpireInDueDate = 18,
    gartadex_AgedAP_IncludeUnappliedCMAmounts = 19,
    gartadex_AgedAP_IncludeDeletedInvoices = 20,
  }
}

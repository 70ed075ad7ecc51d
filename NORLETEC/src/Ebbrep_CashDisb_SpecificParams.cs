/*
 * Numbers thirteen cash disbursement settings from 1 to 13 under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("0E235511-B96D-4674-AEB8-290CCA2884C1")]
  public enum Ebbrep_CashDisb_SpecificParams
  {
    /// <summary>
    /// Payment date and post date each take a type, a start and an end in consecutive values: 1 to
    /// 3 and 4 to 6.
    /// </summary>
    gartadex_CashDisb_PaymentDateType = 1,
    gartadex_CashDisb_PaymentStartDate = 2,
    gartadex_CashDisb_PaymentEndDate = 3,
    gartadex_CashDisb_PostDateType = 4,
    gartadex_CashDisb_PostStartDate = 5,
    gartadex_CashDisb_PostEndDate = 6,
    gartadex_CashDisb_ShowInvoiceDetail = 7,
    gartadex_CashDisb_ShowAccountSummary = 8,
    gartadex_CashDisb_CalledAsPreCheckReport = 9,
    gartadex_CashDisb_ShowVoidedPayments = 10,
    gartadex_CashDisb_ShowDist = 11,
    gartadex_CashDisb_Characteristics = 12,
    gartadex_CashDisb_ShowCharacteristicInMainReportBody = 13,
  }
}

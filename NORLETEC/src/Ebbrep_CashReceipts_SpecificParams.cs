/*
 * Numbers twenty-six cash receipts settings from 1 to 26 without gaps, under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("77F8D31B-4184-46CD-AE36-A581E998F2EE")]
  public enum Ebbrep_CashReceipts_SpecificParams
  {
    /// <summary>
    /// Values 1 to 17 line up one for one with the like-named members of
    /// Ebbrep_CashReceipts_GenTabControls.
    /// </summary>
    gartaDex_CashReceipts_DepositDate_DateType = 1,
    gartaDex_CashReceipts_DepositDate_StartDate = 2,
    gartaDex_CashReceipts_DepositDate_EndDate = 3,
    gartaDex_CashReceipts_ReceiptDate_DateType = 4,
    gartaDex_CashReceipts_ReceiptDate_StartDate = 5,
    gartaDex_CashReceipts_ReceiptDate_EndDate = 6,
    gartaDex_CashReceipts_EnteredOnDate_DateType = 7,
    gartaDex_CashReceipts_EnteredOnDate_StartDate = 8,
    gartaDex_CashReceipts_EnteredOnDate_EndDate = 9,
    gartaDex_CashReceipts_DepositNumberFrom = 10,
    gartaDex_CashReceipts_DepositNumberTo = 11,
    gartaDex_CashReceipts_ReceiptNumberFrom = 12,
    gartaDex_CashReceipts_ReceiptNumberTo = 13,
    gartaDex_CashReceipts_ShowPaymentDetails = 14,
    gartaDex_CashReceipts_IncludeAR = 15,
    gartaDex_CashReceipts_IncludeCR = 16,
    gartaDex_CashReceipts_IncludeSB = 17,
    /// <summary>
    /// From 18 on, the members have no counterpart in Ebbrep_CashReceipts_GenTabControls, whose
    /// highest value is 17. The summary, grand total and distribution options each pair a show flag
    /// with its characteristics: 18 and 19, 20 and 21, 22 and 23.
    /// </summary>
    gartaDex_CashReceipts_ShowSummary = 18,
    gartaDex_CashReceipts_SummaryCharacteristics = 19,
    gartaDex_CashReceipts_GTShowDist = 20,
    gartaDex_CashReceipts_GTCharacterisitics = 21,
    gartaDex_CashReceipts_ShowDist = 22,
    gartaDex_CashReceipts_DistCharacteristics = 23,
    gartaDex_CashReceipts_ShowCharMain = 24,
    gartaDex_CashReceipts_ShowTranTotal = 25,
    gartaDex_CashReceipts_ShowReceivables = 26,
  }
}

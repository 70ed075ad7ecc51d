/*
 * Numbers seventeen cash receipts general tab controls from 1 to 17 without gaps, under a fixed
 * COM GUID. Every value matches the like-named member of Ebbrep_CashReceipts_SpecificParams one
 * for one.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("6D71ECE8-04D1-470A-A91C-6FFE19598876")]
  public enum Ebbrep_CashReceipts_GenTabControls
  {
    /// <summary>
    /// Deposit, receipt and entered-on dates each take three consecutive values, in the order
    /// DateCombo, StartDate, EndDate: 1 to 3, 4 to 6 and 7 to 9.
    /// </summary>
    gartaDex_CashReceipts_GenTabControls_DateCombo_DepositDate = 1,
    gartaDex_CashReceipts_GenTabControls_StartDate_DepositDate = 2,
    gartaDex_CashReceipts_GenTabControls_EndDate_DepositDate = 3,
    gartaDex_CashReceipts_GenTabControls_DateCombo_ReceiptDate = 4,
    gartaDex_CashReceipts_GenTabControls_StartDate_ReceiptDate = 5,
    gartaDex_CashReceipts_GenTabControls_EndDate_ReceiptDate = 6,
    gartaDex_CashReceipts_GenTabControls_DateCombo_EnteredOnDate = 7,
    gartaDex_CashReceipts_GenTabControls_StartDate_EnteredOnDate = 8,
    gartaDex_CashReceipts_GenTabControls_EndDate_EnteredOnDate = 9,
    /// <summary>
    /// The number ranges follow as From and To pairs: 10 and 11 for deposits, 12 and 13 for
    /// receipts.
    /// </summary>
    gartaDex_CashReceipts_GenTabControls_DepositNumberFrom = 10,
    gartaDex_CashReceipts_GenTabControls_DepositNumberTo = 11,
    gartaDex_CashReceipts_GenTabControls_ReceiptNumberFrom = 12,
    gartaDex_CashReceipts_GenTabControls_ReceiptNumberTo = 13,
    gartaDex_CashReceipts_GenTabControls_ShowPaymentDetails = 14,
    gartaDex_CashReceipts_GenTabControls_IncludeAR = 15,
    gartaDex_CashReceipts_GenTabControls_IncludeCR = 16,
    gartaDex_CashReceipts_GenTabControls_IncludeSB = 17,
  }
}

/*
 * Lists cash receipts criteria under a fixed COM GUID. It has two positive members and seventeen
 * negative ones, running from -1 down to -17.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("65774BAC-7699-49DA-AD88-08D523F92CD2")]
  public enum Ebbrep_CashReceipts_Criteria
  {
    /// <summary>
    /// ReportName at 1 and DepositDate at -1 share a magnitude but not a sign, so only the sign
    /// tells them apart. The value 0 names no member.
    /// </summary>
    gartaDex_CashReceipts_Criteria_ReportName = 1,
    gartaDex_CashReceipts_Criteria_OutputQuery = 2,
    /// <summary>
    /// The negative run has no gaps, and -18 is the first free value below it.
    /// </summary>
    gartaDex_CashReceipts_Criteria_DepositDate = -1,
    gartaDex_CashReceipts_Criteria_ReceiptDate = -2,
    gartaDex_CashReceipts_Criteria_EnteredOnDate = -3,
    gartaDex_CashReceipts_Criteria_DepositNumberRange = -4,
    gartaDex_CashReceipts_Criteria_ReceiptNumberRange = -5,
    gartaDex_CashReceipts_Criteria_ShowPaymentDetails = -6,
    gartaDex_CashReceipts_Criteria_IncludeSystems = -7,
    gartaDex_CashReceipts_Criteria_Clients = -8,
    gartaDex_CashReceipts_Criteria_ClientAttrs = -9,
    gartaDex_CashReceipts_Criteria_Payer = -10,
    gartaDex_CashReceipts_Criteria_BankAccounts = -11,
    gartaDex_CashReceipts_Criteria_Deposits = -12,
    gartaDex_CashReceipts_Criteria_Payments = -13,
    gartaDex_CashReceipts_Criteria_Records = -14,
    gartaDex_CashReceipts_Criteria_StudentAttributes = -15,
    gartaDex_CashReceipts_Criteria_IndividualAttributes = -16,
    gartaDex_CashReceipts_Criteria_OrgAttributes = -17,
  }
}

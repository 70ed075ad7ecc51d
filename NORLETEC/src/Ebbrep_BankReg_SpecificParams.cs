/*
 * Numbers forty bank register settings from 1 to 40 without gaps, under a fixed COM GUID. The
 * general options come first, then back-to-back runs of per-system flags, transaction types,
 * transaction statuses and post statuses, and SortBag closes the list.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("B860CB82-B2FB-481B-A457-71F4E140CE8F")]
  public enum Ebbrep_BankReg_SpecificParams
  {
    gartadex_BankReg_ReportFormat = 1,
    gartadex_BankReg_BankAccount = 2,
    gartadex_BankReg_DateCombo = 3,
    gartadex_BankReg_StartDate = 4,
    gartadex_BankReg_EndDate = 5,
    gartadex_BankReg_ControlReportID = 6,
    gartadex_BankReg_FilterBag = 7,
    gartadex_BankReg_ShowDist = 8,
    gartadex_BankReg_Characteristics = 9,
    gartadex_BankReg_GeneralDepositDates = 10,
    gartadex_BankReg_GeneralPaymentDates = 11,
    gartadex_BankReg_GeneralDepositAmounts = 12,
    gartadex_BankReg_GeneralPaymentAmounts = 13,
    /// <summary>
    /// The system flags fill 14 to 22, with one member per system, nine in all.
    /// </summary>
    gartadex_BankReg_System_GL = 14,
    gartadex_BankReg_System_AP = 15,
    gartadex_BankReg_System_AR = 16,
    gartadex_BankReg_System_SB = 17,
    gartadex_BankReg_System_RE = 18,
    gartadex_BankReg_System_PY = 19,
    gartadex_BankReg_System_FA = 20,
    gartadex_BankReg_System_CM = 21,
    gartadex_BankReg_System_CR = 22,
    /// <summary>
    /// Transaction types take 23 to 32, ten members in all.
    /// </summary>
    gartadex_BankReg_TransactionType_ManualCheck = 23,
    gartadex_BankReg_TransactionType_ComputerCheck = 24,
    gartadex_BankReg_TransactionType_OneTimeCheck = 25,
    gartadex_BankReg_TransactionType_EFTCheck = 26,
    gartadex_BankReg_TransactionType_BankDraft = 27,
    gartadex_BankReg_TransactionType_Deposit = 28,
    gartadex_BankReg_TransactionType_AdjDeposit = 29,
    gartadex_BankReg_TransactionType_AdjPayment = 30,
    gartadex_BankReg_TransactionType_AdjTransferIn = 31,
    gartadex_BankReg_TransactionType_AdjTransferOut = 32,
    /// <summary>
    /// Transaction statuses hold 33 to 36 and post statuses hold 37 to 39. The runs sit back to
    /// back, so no run has a spare value to grow into unless the members after it are renumbered.
    /// </summary>
    gartadex_BankReg_TransactionStatus_Outstanding = 33,
    gartadex_BankReg_TransactionStatus_Cleared = 34,
    gartadex_BankReg_TransactionStatus_Reconciled = 35,
    gartadex_BankReg_TransactionStatus_Voided = 36,
    gartadex_BankReg_PostStatus_NotYetPosted = 37,
    gartadex_BankReg_PostStatus_Posted = 38,
    gartadex_BankReg_PostStatus_DoNotPost = 39,
    /// <summary>
    /// SortBag takes the last value, 40, after the post statuses.
    /// </summary>
    gartadex_BankReg_SortBag = 40,
  }
}

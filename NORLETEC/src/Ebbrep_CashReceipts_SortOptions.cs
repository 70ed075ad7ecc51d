/*
 * Eight sort orders for cash receipts, valued 1 to 8 under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("2DA18C4E-C06D-428E-BAED-542055831EC7")]
  public enum Ebbrep_CashReceipts_SortOptions
  {
    /// <summary>
    /// No member is 0, so an unset sort option of this type matches none of the eight.
    /// </summary>
    gartaDex_CashReceipts_SortOption_DepositNumber = 1,
    gartaDex_CashReceipts_SortOption_ReceiptNumber = 2,
    gartaDex_CashReceipts_SortOption_Payer = 3,
    gartaDex_CashReceipts_SortOption_Source = 4,
    gartaDex_CashReceipts_SortOption_System = 5,
    gartaDex_CashReceipts_SortOption_PaymentType = 6,
    gartaDex_CashReceipts_SortOption_ReceiptDate = 7,
    gartaDex_CashReceipts_SortOption_Bank = 8,
  }
}

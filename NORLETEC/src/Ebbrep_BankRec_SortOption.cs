/*
 * Three sort orders for bank reconciliation, valued 1 to 3, under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("65556102-6D25-4C1F-956D-011783A3E223")]
  public enum Ebbrep_BankRec_SortOption
  {
    gartadex_BankRec_SortOption_TransNumber = 1,
    gartadex_BankRec_SortOption_TransDate = 2,
    gartadex_BankRec_SortOption_Amount = 3,
  }
}

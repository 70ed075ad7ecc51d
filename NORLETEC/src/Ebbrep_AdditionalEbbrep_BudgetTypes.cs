/*
 * Budget types valued 4, 5 and 6 under a fixed COM GUID. The values 0 through 3 name no member
 * here.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("4DCBAB6A-CA9A-490A-A5B8-1EB34363532B")]
  public enum Ebbrep_AdditionalEbbrep_BudgetTypes
  {
    gartadex_BudgetType_Grant = 4,
    gartadex_BudgetType_AcctGrant = 5,
    gartadex_BudgetType_All = 6,
  }
}

/*
 * Four budget distribution detail controls valued 1 to 4, under a fixed COM GUID. The value 0
 * matches none of them.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("D8A1BB28-9D95-4CC2-B6C6-CBA8AD1054F7")]
  public enum Ebbrep_BudgetDist_DetailControls
  {
    gartadex_BudgetDist_DetailControls_BudNotes = 1,
    gartadex_BudgetDist_DetailControls_PeriodNotes = 2,
    gartadex_BudgetDist_DetailControls_Percent = 3,
    gartadex_BudgetDist_DetailControls_Category = 4,
  }
}

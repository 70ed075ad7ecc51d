/*
 * Mixes one positive member, ReportName at 1, with negative members under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("669B3175-4FA7-4D54-A254-6288C8015EBD")]
  public enum Ebbrep_BankRec_Criteria
  {
    gartadex_BankRec_Criteria_ReportName = 1,
    /// <summary>
    /// The values -1 and 0 are unused, so the negative run starts at -2 and ends at -6.
    /// </summary>
    gartadex_BankRec_Criteria_BankToInclude = -2,
    gartadex_BankRec_Criteria_PrintSource = -3,
    gartadex_BankRec_Criteria_BeginBalance = -4,
    gartadex_BankRec_Criteria_ReconcilDate = -5,
    gartadex_BankRec_Criteria_EndBalance = -6,
  }
}

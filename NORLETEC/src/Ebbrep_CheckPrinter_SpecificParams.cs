/*
 * One setting, valued 1, under a fixed COM GUID. The value 0 matches no member.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("97F9B284-54E4-4805-8DAB-AFBBD22D9A54")]
  public enum Ebbrep_CheckPrinter_SpecificParams
  {
    gartadex_CheckPrinter_SpecificParams_ForCashDisbReport = 1,
  }
}

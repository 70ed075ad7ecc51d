/*
 * Numbers five bank settings from 1 to 5 under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("8CF71C02-F6AB-4499-A7B6-0902B018FF4C")]
  public enum Ebbrep_BankProf_SpecificParams
  {
    gartadex_BankProf_SummaryInfo = 1,
    /// <summary>
    /// Transaction date type, start and end hold the consecutive values 2, 3 and 4.
    /// </summary>
    gartadex_BankProf_TranDateType = 2,
    gartadex_BankProf_TranStartDate = 3,
    gartadex_BankProf_TranEndDate = 4,
    gartadex_BankProf_ControlReportID = 5,
  }
}

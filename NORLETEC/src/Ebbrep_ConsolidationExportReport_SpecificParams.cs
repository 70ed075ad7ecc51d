/*
 * Numbers seven consolidation export settings from 1 to 7 under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("8F467812-B9B6-4E68-AF49-933303EA349E")]
  public enum Ebbrep_ConsolidationExportReport_SpecificParams
  {
    gartadex_ConsolidationExportReport_FileType = 1,
    gartadex_ConsolidationExportReport_FileName = 2,
    /// <summary>
    /// Start and end dates take 3 and 4, so each later setting is one higher in magnitude than its
    /// matching criterion. For example, FundsToInclude is 7 here and -6 in
    /// Ebbrep_ConsolidationExportReport_Criteria.
    /// </summary>
    gartadex_ConsolidationExportReport_ActivityStartDate = 3,
    gartadex_ConsolidationExportReport_ActivityEndDate = 4,
    gartadex_ConsolidationExportReport_IncludeBeginningBalances = 5,
    gartadex_ConsolidationExportReport_SummarizeActivityByPeriod = 6,
    gartadex_ConsolidationExportReport_FundsToInclude = 7,
  }
}

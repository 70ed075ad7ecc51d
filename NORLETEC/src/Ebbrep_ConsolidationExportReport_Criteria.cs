/*
 * Six consolidation export criteria valued -1 down to -6 under a fixed COM GUID, all of them
 * negative.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("4F15B594-448F-4F7C-AA06-43F522E7E398")]
  public enum Ebbrep_ConsolidationExportReport_Criteria
  {
    /// <summary>
    /// The member order matches Ebbrep_ConsolidationExportReport_SpecificParams, except that one
    /// ActivityDateRange member sits where that enum has separate start and end dates.
    /// </summary>
    gartadex_ConsolidationExportReport_Criteria_FileType = -1,
    gartadex_ConsolidationExportReport_Criteria_FileName = -2,
    gartadex_ConsolidationExportReport_Criteria_ActivityDateRange = -3,
    gartadex_ConsolidationExportReport_Criteria_IncludeBeginningBalances = -4,
    gartadex_ConsolidationExportReport_Criteria_SummarizeActivityByPeriod = -5,
    gartadex_ConsolidationExportReport_Criteria_FundsToInclude = -6,
  }
}

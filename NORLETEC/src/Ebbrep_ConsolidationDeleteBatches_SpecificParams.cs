/*
 * Numbers six consolidation batch deletion settings from 1 to 6 under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("3B543194-0417-4934-B2A8-29C2B7346D0B")]
  public enum Ebbrep_ConsolidationDeleteBatches_SpecificParams
  {
    /// <summary>
    /// ActivityStartDate and ActivityEndDate take 1 and 2.
    /// Ebbrep_ConsolidationDeleteBatches_Criteria instead has a single ActivityDateRange member at
    /// -1.
    /// </summary>
    gartadex_ConsolidationDeleteBatches_ActivityStartDate = 1,
    gartadex_ConsolidationDeleteBatches_ActivityEndDate = 2,
    gartadex_ConsolidationDeleteBatches_Subsidiaries = 3,
    gartadex_ConsolidationDeleteBatches_Batches = 4,
    gartadex_ConsolidationDeleteBatches_BatchesCreatedBy = 5,
    gartadex_ConsolidationDeleteBatches_Preview = 6,
  }
}

/*
 * Four consolidation batch deletion criteria valued -1 down to -4 under a fixed COM GUID. No
 * member is 0 or positive.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("5F00F6F9-FC4C-4F77-BA39-94AC9934415D")]
  public enum Ebbrep_ConsolidationDeleteBatches_Criteria
  {
    gartadex_ConsolidationDeleteBatches_Critieria_ActivityDateRange = -1,
    gartadex_ConsolidationDeleteBatches_Critieria_Subsidiaries = -2,
    gartadex_ConsolidationDeleteBatches_Critieria_Batches = -3,
    gartadex_ConsolidationDeleteBatches_Critieria_BatchesCreatedBy = -4,
  }
}

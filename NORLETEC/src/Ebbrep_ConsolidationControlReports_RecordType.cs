/*
 * Three record types for consolidation control reports, valued 1 to 3 under a fixed COM GUID. The
 * value 0 names none of them.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("9874687B-B049-4A49-B9F3-B89948E6E7ED")]
  public enum Ebbrep_ConsolidationControlReports_RecordType
  {
    gartadex_ConsolidationControlReports_RecordType_Batch = 1,
    gartadex_ConsolidationControlReports_RecordType_Exception = 2,
    gartadex_ConsolidationControlReports_RecordType_AutoAdd = 3,
  }
}

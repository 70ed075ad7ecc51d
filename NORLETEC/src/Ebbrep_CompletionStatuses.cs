/*
 * Two completion statuses valued 1 and 2, under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("A4195B26-2CFF-48C3-A0A0-17182A1615FA")]
  public enum Ebbrep_CompletionStatuses
  {
    gartadex_CompletionStatus_Complete = 1,
    gartadex_CompletionStatus_Incomplete = 2,
  }
}

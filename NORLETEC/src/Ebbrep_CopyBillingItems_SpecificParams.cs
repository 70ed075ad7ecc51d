/*
 * One setting, PreCopy, valued 1 under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("5E92A96B-01DD-4835-88CE-1D226A47D956")]
  public enum Ebbrep_CopyBillingItems_SpecificParams
  {
    gartadex_CopyBillingItems_PreCopy = 1,
  }
}

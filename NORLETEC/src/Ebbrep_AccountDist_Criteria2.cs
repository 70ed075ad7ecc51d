/*
 * Holds one member with the negative value -100, under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("65EC58A9-DFC2-427C-BFCD-6EB3FE4C34F0")]
  public enum Ebbrep_AccountDist_Criteria2
  {
    gartadex_AccountDist_Criteria2_IncludeMiscEntries = -100,
  }
}

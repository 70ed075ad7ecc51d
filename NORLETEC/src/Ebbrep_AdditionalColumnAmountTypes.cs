/*
 * Two column amount types valued 6 and 7, under a fixed COM GUID. The enum has no members for 0
 * through 5.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("23B78F5A-90F5-49C0-9014-2B1AC5CA8397")]
  public enum Ebbrep_AdditionalColumnAmountTypes
  {
    gartadex_ColumnAmountType_GetFavorableUnfavorable = 6,
    gartadex_ColumnAmountType_GetPercentVariance = 7,
  }
}

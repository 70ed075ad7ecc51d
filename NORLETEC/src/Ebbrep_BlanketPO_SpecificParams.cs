/*
 * Numbers seven blanket purchase order settings from 1 to 7 under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("D1513814-9BF9-4F3D-AE4D-9C31730F2A79")]
  public enum Ebbrep_BlanketPO_SpecificParams
  {
    gartadex_BlanketPO_ReportFormat = 1,
    /// <summary>
    /// PO date and expiration date each take three consecutive values: 2 to 4 and 5 to 7.
    /// </summary>
    gartadex_BlanketPO_PODateType = 2,
    gartadex_BlanketPO_POStartDate = 3,
    gartadex_BlanketPO_POEndDate = 4,
    gartadex_BlanketPO_ExpDateType = 5,
    gartadex_BlanketPO_ExpStartDate = 6,
    gartadex_BlanketPO_ExpEndDate = 7,
  }
}

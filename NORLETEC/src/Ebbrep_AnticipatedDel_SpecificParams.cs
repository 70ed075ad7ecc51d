/*
 * Numbers seven anticipated delivery settings from 1 to 7 under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("3EBF201E-1471-400F-AFF1-7B4E2A6B3C83")]
  public enum Ebbrep_AnticipatedDel_SpecificParams
  {
    /// <summary>
    /// The promised date uses three consecutive values: its type at 1, start at 2 and end at 3.
    /// </summary>
    gartadex_AnticipatedDel_PromisedDateType = 1,
    gartadex_AnticipatedDel_PromisedStartDate = 2,
    gartadex_AnticipatedDel_PromisedEndDate = 3,
    gartadex_AnticipatedDel_ShowDist = 4,
    gartadex_AnticipatedDel_Characteristics = 5,
    gartadex_AnticipatedDel_ShowTotals = 6,
    gartadex_AnticipatedDel_GTCharacteristics = 7,
  }
}

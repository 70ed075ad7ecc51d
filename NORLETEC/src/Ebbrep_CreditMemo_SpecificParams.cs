/*
 * Numbers fourteen credit memo settings from 1 to 14 without gaps, under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("5A925739-BF1E-4CDB-9EEA-4AC5D5447793")]
  public enum Ebbrep_CreditMemo_SpecificParams
  {
    /// <summary>
    /// The memo date and the post date each take a type, a start and an end in consecutive values:
    /// 1 to 3 and 4 to 6.
    /// </summary>
    gartadex_CreditMemo_DateType = 1,
    gartadex_CreditMemo_StartDate = 2,
    gartadex_CreditMemo_EndDate = 3,
    gartadex_CreditMemo_PostDateType = 4,
    gartadex_CreditMemo_PostStartDate = 5,
    gartadex_CreditMemo_PostEndDate = 6,
    gartadex_CreditMemo_IncludeFullyApplied = 7,
    gartadex_CreditMemo_ShowDist = 8,
    gartadex_CreditMemo_Characteristics = 9,
    gartadex_CreditMemo_ShowCMDist = 10,
    gartadex_CreditMemo_ShowCMApplications = 11,
    gartadex_CreditMemo_ShowApplicationDist = 12,
    /// <summary>
    /// GTShowDist and GTCharacteristics close the list at 13 and 14.
    /// </summary>
    gartadex_CreditMemo_GTShowDist = 13,
    gartadex_CreditMemo_GTCharacteristics = 14,
  }
}

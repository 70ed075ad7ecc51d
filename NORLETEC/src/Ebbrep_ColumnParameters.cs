/*
 * Numbers the column parameters from 1 to 21 without gaps, under a fixed COM GUID. The value 0
 * names no parameter.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("7C4C9A21-64DD-11D4-906F-00C04F6501E7")]
  public enum Ebbrep_ColumnParameters
  {
    gartadex_ColumnParameter_Count = 1,
    gartadex_ColumnParameter_Heading = 2,
    gartadex_ColumnParameter_HeadingAlign = 3,
    gartadex_ColumnParameter_Width = 4,
    gartadex_ColumnParameter_Format = 5,
    gartadex_ColumnParameter_Decimals = 6,
    gartadex_ColumnParameter_Type = 7,
    gartadex_ColumnParameter_Formula = 8,
    gartadex_ColumnParameter_Hide = 9,
    gartadex_ColumnParameter_ShowHeaderTotal = 10,
    gartadex_ColumnParameter_Indent = 11,
    gartadex_ColumnParameter_DescDisplay = 12,
    /// <summary>
    /// Dates and periods follow as ranges: DateCombo at 13 with StartDate and EndDate at 14 and 15,
    /// then StartYear and EndYear at 16 and 17, and StartPeriod and EndPeriod at 18 and 19.
    /// </summary>
    gartadex_ColumnParameter_DateCombo = 13,
    gartadex_ColumnParameter_StartDate = 14,
    gartadex_ColumnParameter_EndDate = 15,
    gartadex_ColumnParameter_StartYear = 16,
    gartadex_ColumnParameter_EndYear = 17,
    gartadex_ColumnParameter_StartPeriod = 18,
    gartadex_ColumnParameter_EndPeriod = 19,
    /// <summary>
    /// MAX is 20, but HeadingStartDate follows it at 21, so MAX is not the largest value in this
    /// enum.
    /// </summary>
    gartadex_ColumnParameter_MAX = 20,
    gartadex_ColumnParameter_HeadingStartDate = 21,
  }
}

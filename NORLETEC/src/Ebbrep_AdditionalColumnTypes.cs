/*
 * Column types valued 15 through 19, plus AccountSegment at 50, under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("A05AEBA5-F093-4AD0-AE7E-819DCECBF2E0")]
  public enum Ebbrep_AdditionalColumnTypes
  {
    gartadex_ColumnType_FundDesc = 15,
    gartadex_ColumnType_AccountCodeDesc = 16,
    gartadex_ColumnType_AccountSegmentShortDesc = 17,
    gartadex_ColumnType_AccountSegmentLongDesc = 18,
    gartadex_ColumnType_Blank = 19,
    /// <summary>
    /// Values 20 to 49 name nothing in this enum.
    /// </summary>
    gartadex_ColumnType_AccountSegment = 50,
  }
}

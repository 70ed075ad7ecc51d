/*
 * Numbers seven code table report settings from 1 to 7 under a fixed COM GUID. No member is 0, so
 * a default value of this type names none of them.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("DDE51EE7-1D28-4593-A869-283C4E9D3D67")]
  public enum Ebbrep_CodeTableReport_SpecificParams
  {
    gartadex_CodeTableReport_SelectedCodeTables = 1,
    gartadex_CodeTableReport_IncludeInactiveTableEntries = 2,
    gartadex_CodeTableReport_IncludeEmptyCodeTables = 3,
    gartadex_CodeTableReport_Printonetableperpage = 4,
    gartadex_CodeTableReport_SelectedTablesOnly = 5,
    gartadex_CodeTableReport_LastActionTaken = 6,
    gartadex_CodeTableReport_ActiveSystem = 7,
  }
}

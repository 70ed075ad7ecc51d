/*
 * Numbers the 1099 form settings from 1 to 19 with no gaps. The GuidAttribute fixes the COM
 * identity of the type, so changing that GUID gives COM clients a different type.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  /// <summary>
  /// No member has the value 0, so a default or uninitialized variable of this type matches none of
  /// the named settings.
  /// </summary>
  [Guid("D6FFE49A-E827-4552-AC40-6688AA12B573")]
  public enum Ebbrep_1099Form_SpecificParams
  {
    gartadex_1099Form_FiscalYear = 1,
    gartadex_1099Form_Return = 2,
    gartadex_1099Form_ActivityBelowMin = 3,
    gartadex_1099Form_VendorNoActivity = 4,
    gartadex_1099Form_Contact = 5,
    gartadex_1099Form_Print1099 = 6,
    gartadex_1099Form_Code = 7,
    gartadex_1099Form_Number = 8,
    gartadex_1099Form_Ext = 9,
    gartadex_1099Form_Print = 10,
    gartadex_1099Form_PrintItem = 11,
    gartadex_1099Form_PrintAttributes = 12,
    gartadex_1099Form_Print1096 = 13,
    gartadex_1099Form_NumCopies = 14,
    gartadex_1099Form_Collate = 15,
    gartadex_1099Form_UseAlternatePayerName = 16,
    gartadex_1099Form_PayerName = 17,
    gartadex_1099Form_ContactEmail = 18,
    gartadex_1099Form_1096summary = 19,
  }
}

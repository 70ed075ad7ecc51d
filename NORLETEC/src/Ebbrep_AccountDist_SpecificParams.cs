/*
 * Numbers the account distribution settings 1 through 15 without gaps, under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("327D045D-1E38-4E58-923B-1D2D64B87850")]
  public enum Ebbrep_AccountDist_SpecificParams
  {
    gartadex_AccountDist_ReportFormat = 1,
    /// <summary>
    /// Invoice date and due date each take a DateCombo, a StartDate and an EndDate member with
    /// consecutive values: 2 to 4 for invoice date and 5 to 7 for due date.
    /// </summary>
    gartadex_AccountDist_DateCombo_InvoiceDate = 2,
    gartadex_AccountDist_StartDate_InvoiceDate = 3,
    gartadex_AccountDist_EndDate_InvoiceDate = 4,
    gartadex_AccountDist_DateCombo_DueDate = 5,
    gartadex_AccountDist_StartDate_DueDate = 6,
    gartadex_AccountDist_EndDate_DueDate = 7,
    gartadex_AccountDist_IncludeOnlyAppliedCM = 8,
    gartadex_AccountDist_ShowDist = 9,
    gartadex_AccountDist_Characteristics = 10,
    gartadex_AccountDist_ShowTotals = 11,
    gartadex_AccountDist_GTCharacteristics = 12,
    gartadex_AccountDist_IncludeOneTimeChecks = 13,
    gartadex_AccountDist_ShowCharacteristicInMainReportBody = 14,
    /// <summary>
    /// IncludeMiscEntries is 15 here, while the member of the same name in
    /// Ebbrep_AccountDist_Criteria2 is -100. The two are separate types, so their values do not
    /// line up.
    /// </summary>
    gartadex_AccountDist_IncludeMiscEntries = 15,
  }
}

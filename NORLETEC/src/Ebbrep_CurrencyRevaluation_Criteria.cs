/*
 * Eleven currency revaluation criteria valued -1 down to -11 without gaps, under a fixed COM GUID.
 * No member is 0 or positive.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("55896098-2010-4229-9D85-34943424BFB8")]
  public enum Ebbrep_CurrencyRevaluation_Criteria
  {
    /// <summary>
    /// RevalueType and RevalueDate take -1 and -2. The eight members after them run from -3 to -10,
    /// and AcctSegments ends the set at -11.
    /// </summary>
    gartadex_CurrencyRevaluation_Criteria_RevalueType = -1,
    gartadex_CurrencyRevaluation_Criteria_RevalueDate = -2,
    gartadex_CurrencyRevaluation_Critieria_CurrencyType = -3,
    gartadex_CurrencyRevaluation_Critieria_Subsidiaries = -4,
    gartadex_CurrencyRevaluation_Critieria_AccountCodes = -5,
    gartadex_CurrencyRevaluation_Critieria_Accounts = -6,
    gartadex_CurrencyRevaluation_Critieria_Categories = -7,
    gartadex_CurrencyRevaluation_Critieria_Funds = -8,
    gartadex_CurrencyRevaluation_Critieria_AccountAttributes = -9,
    gartadex_CurrencyRevaluation_Critieria_Batches = -10,
    gartadex_CurrencyRevaluation_Critieria_AcctSegments = -11,
  }
}

/*
 * Numbers twenty-eight bank reconciliation settings from 1 to 28 without gaps, under a fixed COM
 * GUID. The value 0 names no setting.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("BB2A2F63-CCD6-4BDC-8EF1-439CD8225E4E")]
  public enum Ebbrep_BankRec_SpecificParams
  {
    gartadex_BankRec_BankAccount = 1,
    gartadex_BankRec_PrintSource = 2,
    gartadex_BankRec_StartBal = 3,
    gartadex_BankRec_RecDate = 4,
    gartadex_BankRec_EndBal = 5,
    gartadex_BankRec_ControlReportID = 6,
    gartadex_BankRec_PreReconcile = 7,
    gartadex_BankRec_ShowDetails = 8,
    gartadex_BankRec_ShowCashDetails = 9,
    gartadex_BankRec_Characteristics = 10,
    /// <summary>
    /// The clear and outstanding flags run from 11 to 16. Each group splits into posted, unposted
    /// and posted-future cases in the same order.
    /// </summary>
    gartadex_BankRec_ClearPosted = 11,
    gartadex_BankRec_ClearUnposted = 12,
    gartadex_BankRec_ClearPostFuture = 13,
    gartadex_BankRec_OutstandingPost = 14,
    gartadex_BankRec_OutstandingUnposted = 15,
    gartadex_BankRec_OutstandingPostedFuture = 16,
    /// <summary>
    /// DateCombo, StartDate and EndDate take the consecutive values 17, 18 and 19.
    /// </summary>
    gartadex_BankRec_DateCombo = 17,
    gartadex_BankRec_StartDate = 18,
    gartadex_BankRec_EndDate = 19,
    gartadex_BankRec_DetailCharacteristics = 20,
    /// <summary>
    /// Detail flags 21 to 28 put each base entry directly before its adjustment, such as
    /// DetailClearDep at 21 and DetailClearDepAdj at 22.
    /// </summary>
    gartadex_BankRec_DetailClearDep = 21,
    gartadex_BankRec_DetailClearDepAdj = 22,
    gartadex_BankRec_DetailClearPay = 23,
    gartadex_BankRec_DetailClearPayAdj = 24,
    gartadex_BankRec_DetailOutDep = 25,
    gartadex_BankRec_DetailOutDepAdj = 26,
    gartadex_BankRec_DetailOutPay = 27,
    gartadex_BankRec_DetailOutPayAdj = 28,
  }
}

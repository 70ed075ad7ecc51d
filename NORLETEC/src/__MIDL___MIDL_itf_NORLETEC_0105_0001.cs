/*
 * Defines an enumeration with one member, afnmsg_ShowingNewPage, equal to 1.
 */
namespace NORLETEC {
 public enum __MIDL___MIDL_itf_NORLETEC_0105_0001 {
  /// <summary>
  /// No member has the value 0, so a default-initialized variable of this type matches no named
  /// member.
  /// </summary>
  afnmsg_ShowingNewPage = 1,
 }
}

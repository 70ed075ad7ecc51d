/*
 * Three 1096 print choices, numbered 1 to 3, under a fixed COM GUID. The value 0 matches none of
 * them.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("E03DD5E7-C67F-42DA-98CB-4C5B0EA7DD4E")]
  public enum Ebbrep_AP1096_PrintType
  {
    gartadex_AP1096_PrintType_IncludingNameAddr = 1,
    gartadex_AP1096_PrintType_ExcludingNameAddr = 2,
    gartadex_AP1096_PrintType_DoNotPrint = 3,
  }
}

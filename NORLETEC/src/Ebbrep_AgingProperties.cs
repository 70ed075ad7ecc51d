/*
 * Three aging properties valued 1 to 3 under a fixed COM GUID. The value 0 matches none of them.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("3C0426AF-D047-42BD-9FE7-ED8DF9270A4C")]
  public enum Ebbrep_AgingProperties
  {
    gartadex_AgingProperty_IncludeAging = 1,
    gartadex_AgingProperty_NumberOfAgingPeriods = 2,
    gartadex_AgingProperty_AgingPeriod = 3,
  }
}

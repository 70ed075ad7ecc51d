/*
 * A single setting, valued 1, under a fixed COM GUID. The value 0 matches no member.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("3C24F730-A258-429C-B8FD-4D2902DB6D4A")]
  public enum Ebbrep_APConsolidation_SpecificParams
  {
    gartadex_APConsolidation_PreCopy = 1,
  }
}

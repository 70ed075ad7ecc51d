/*
 * Four colors held as packed integers under a fixed COM GUID. Black is 0, so it is this type's
 * default value.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("BF7B03B1-65C0-4CAC-B7F1-8C28C0E70B50")]
  public enum Ebbrep_ColorScheme
  {
    gartadex_ColorScheme_Maroon = 128,
    gartadex_ColorScheme_Black = 0,
    gartadex_ColorScheme_Silver = 12632256,
    /// <summary>
    /// 16777215 is 0xFFFFFF and Silver's 12632256 is 0xC0C0C0.
    /// </summary>
    gartadex_ColorScheme_White = 16777215,
  }
}

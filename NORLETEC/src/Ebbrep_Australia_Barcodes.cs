/*
 * Two Australian barcode kinds valued 1 and 2, under a fixed COM GUID.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("F8132A65-E997-4512-9A5F-13BD642AEDE4")]
  public enum Ebbrep_Australia_Barcodes
  {
    gartadex_AustraliaBC_Standard = 1,
    gartadex_AustraliaBC_ReplyPaid = 2,
  }
}

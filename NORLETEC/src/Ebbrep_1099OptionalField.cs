/*
 * Numbers four optional 1099 fields from 1 to 4 under a fixed COM GUID. The value 0 names no
 * field.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("51D11237-7F30-4C8E-8779-377BFBC22590")]
  public enum Ebbrep_1099OptionalField
  {
    gartadex_1099Optional_VendorID = 1,
    gartadex_1099Optional_Attributes = 2,
    gartadex_1099Optional_CustomerNumber = 3,
    gartadex_1099Optional_SystemID = 4,
  }
}

/*
 * Numbers six kinds of address line from 1 to 6 under a fixed COM GUID. A default value of 0
 * matches none of them.
 */
namespace NORLETEC
{
  using System.Runtime.InteropServices;
  
  [Guid("779AD351-CCE8-4D5C-AB4F-EB0FD01623D8")]
  public enum Ebbrep_AddressLineTypes
  {
    gartadex_AddressLines_Fields = 1,
    gartadex_AddressLines_AddressLines = 2,
    gartadex_AddressLines_BlankRow = 3,
    gartadex_AddressLines_USPSBarCode = 4,
    gartadex_AddressLines_Attributes = 5,
    gartadex_AddressLines_UserDefinedMessage = 6,
  }
}

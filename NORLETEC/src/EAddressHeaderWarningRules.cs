/*
 * Numbers three delete warnings for an address header, 1 to 3, in a COM-exported enum; they are
 * ordinal codes, not bits.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("36a0a468-af4a-4169-bd47-3e7a0795daeb")]
    public enum EAddressHeaderWarningRules
    {
        AddressHeader_Warning_Delete_LinkedAddressISPrimary = 1,
        AddressHeader_Warning_Delete_LinkedAddressIsNOTPrimary = 2,
        AddressHeader_Warning_Delete_LinkedAddressIsOnPayment = 3
    }
}

/*
 * Defines single-bit option flags in a COM-exported enum; the flags are meant to be combined with
 * OR.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("FFCF3643-CF87-11D3-90B4-00C04F37AA48")]
    public enum EAddrSalFlags
    {
        /// <summary>
        /// Bits 0x2, 0x10, 0x100, 0x200, 0x800 and 0x4000 are not assigned here, so a mask built
        /// only from these members never sets them. The highest bit used is 0x80000.
        /// </summary>
        BN_LASTNAMEFIRST            = 0x00000001,
        BN_USEADDRSALFROMRECORD     = 0x00000004,
        BN_USEADRSALFROMTABLE       = 0x00000008,
        BN_USEDUPSCREENADDRSAL      = 0x00000020,
        BN_USEHEADINGADDRSAL        = 0x00000040,
        BN_USEEXAMPLE               = 0x00000080,
        BN_NOLOADCONSTITADDRSAL     = 0x00000400,
        BN_CONTACT                  = 0x00001000,
        BN_LASTNAMEORGONLY          = 0x00002000,
        BN_USEMAIDENNAME            = 0x00008000,
        BN_ADDBREAKPOSTONAME        = 0x00010000,
        BN_RETURNSALTYPE            = 0x00020000,
        BN_RETURNIMPORTID           = 0x00040000,
        BN_SHOWBACKSLASHES          = 0x00080000
    }
}

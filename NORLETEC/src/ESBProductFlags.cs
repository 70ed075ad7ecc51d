/*
 * Each product flag is a distinct power of two, so 1 | 4 = 5 holds bbSBsys_EFT and bbSBsys_FINAID
 * together.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("F95461A1-D8F8-11D3-90BD-00C04F37AA48")]
    public enum ESBProductFlags : int
    {
        bbSBsys_EFT = 1,
        bbSBsys_SSM = 2,
        bbSBsys_FINAID = 4
    }
}

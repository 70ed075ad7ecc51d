/*
 * Gives each return line item tab a distinct bit from 1 to 8; all four make 15.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("DD46F579-0794-47AB-B1B6-8AE711C938E4")]
    public enum SBReturnLITabBits
    {
        SBReturnLITab_Transaction = 1,
        SBReturnLITab_GLDistribution = 2,
        SBReturnLITab_AppliedTo = 4,
        SBReturnLITab_Notes = 8
    }
}

/*
 * Single child collection code, 1, for the distributions of a default date distribution.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("841F63E5-1FFF-473A-83CD-2612B3316157")]
    public enum EDefaultDateDistributionChildren
    {
        DEFAULTDATEDISTS_child_DISTRIBUTIONS = 1
    }
}

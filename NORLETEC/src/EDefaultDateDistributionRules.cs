/*
 * Rule codes 1 to 3 for default date distributions: unique name, full distribution and unique
 * dates.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("613A1A94-0FC7-49C9-AAFE-D4B86C6D9404")]
    public enum EDefaultDateDistributionRules
    {
        DEFAULTDATEDISTS_rul_UniqueName = 1,
        DEFAULTDATEDISTS_rul_FullyDistributed = 2,
        DEFAULTDATEDISTS_rul_UniqueDates = 3
    }
}

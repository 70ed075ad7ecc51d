/*
 * One rule code, 1, for a date entry needing a positive non-zero percentage.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("57FDB4EA-6770-4431-8340-3C7FF90064AB")]
    public enum EDefaultDateDistributionsDateRules
    {
        DEFAULTDATEDISTDATES_rul_PositiveNonZeroPercentage = 1
    }
}

/*
 * Numbers nine activity summary preference keys 1 to 9; the paired 1 and 2 keys give two separate
 * settings each for fiscal year, calendar year and period.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("C19860A2-0B84-40AF-A316-3AD39F106DC5")]
    public enum SBActivitySummaryPrefs
    {
        SBActivitySummary_View = 1,
        SBActivitySummary_ShowDatesType = 2,
        SBActivitySummary_ShowDateFiscalYear1 = 3,
        SBActivitySummary_ShowDateFiscalYear2 = 4,
        SBActivitySummary_ShowDateCalYear1 = 5,
        SBActivitySummary_ShowDateCalYear2 = 6,
        SBActivitySummary_ShowDatePeriod1 = 7,
        SBActivitySummary_ShowDatePeriod2 = 8,
        SBActivitySummary_Aging = 9
    }
}

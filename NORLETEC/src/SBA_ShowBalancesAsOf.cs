/*
 * Selects the date balances are shown as of, from last statement date (0) through a specific date
 * (5).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("D669F92D-5B22-4798-8619-5223290C87C2")]
    public enum SBA_ShowBalancesAsOf
    {
        SBA_SB_LastStatementDate = 0,
        SBA_SB_LastCalendarYear = 1,
        SBA_SB_LastFiscalYear = 2,
        SBA_SB_LastFiscalPeriod = 3,
        SBA_SB_Today = 4,
        SBA_SB_SpecificDate = 5
    }
}

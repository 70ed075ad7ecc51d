/*
 * Six choices for the date that balances are shown as of, numbered 0 through 5 in declared order.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("097A09BE-5490-4FDF-A113-16014C78B696")]
	public enum ARCA_ShowBalancesAsOf
	{
		ARCA_SB_LastStatementDate,
		ARCA_SB_LastCalendarYear,
		ARCA_SB_LastFiscalYear,
		ARCA_SB_LastFiscalPeriod,
		ARCA_SB_Today,
		ARCA_SB_SpecificDate
	}
}

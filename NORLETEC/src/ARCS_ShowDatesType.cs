/*
 * Chooses calendar years, fiscal years or fiscal periods, numbered 0 through 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("3EE56828-06E8-4A8C-A36D-41A2F877D967")]
	public enum ARCS_ShowDatesType
	{
		ARCS_SDT_CalendarYears,
		ARCS_SDT_FiscalYears,
		ARCS_SDT_FiscalPeriods
	}
}

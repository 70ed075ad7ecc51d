/*
 * Generic date filter: all dates (1), before today (2), and on or after today (3).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("04DB2DD3-CF82-11D3-90B4-15C0AC321748")]
	public enum EST_DateFilterGeneric
	{
		staticentry_DateFilterGeneric_AllDates = 1,
		staticentry_DateFilterGeneric_BeforeToday = 2,
		staticentry_DateFilterGeneric_OnorAfterToday = 3,
	}
}

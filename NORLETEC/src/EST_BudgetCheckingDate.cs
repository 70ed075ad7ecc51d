/*
 * Budget checking date basis: Period is 1, YTD is 2 and Fiscal is 3.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("42703182-52BB-45A1-A37B-D1770E8A54D0")]
	public enum EST_BudgetCheckingDate
	{
		staticentry_BudgetCheckingDate_Period = 1,
		staticentry_BudgetCheckingDate_YTD = 2,
		staticentry_BudgetCheckingDate_Fiscal = 3,
	}
}

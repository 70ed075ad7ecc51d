/*
 * Post date choices: pay period end date (1), specific date (2) and pay date (3).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("447CCACF-C023-431C-A085-1973A77FD45C")]
	public enum EST_CalcPostDate
	{
		staticentry_PostDate_PayPeriodEndDate = 1,
		staticentry_PostDate_SpecificDate = 2,
		staticentry_PostDate_PayDate = 3,
	}
}

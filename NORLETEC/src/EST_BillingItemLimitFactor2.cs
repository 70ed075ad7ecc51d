/*
 * Seven date spans for the second billing item limit factor, numbered 1 to 7. The numbers do not
 * follow span length; for example, Month is 2 and Week is 3.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("B75FF27E-BA6C-4699-BC28-E648F9A8AE9B")]
	public enum EST_BillingItemLimitFactor2
	{
		staticentry_BillingItemLimitFactor2_AllDates = 1,
		staticentry_BillingItemLimitFactor2_Month = 2,
		staticentry_BillingItemLimitFactor2_Week = 3,
		staticentry_BillingItemLimitFactor2_Quarter = 4,
		staticentry_BillingItemLimitFactor2_FiscalYear = 5,
		staticentry_BillingItemLimitFactor2_CalendarYear = 6,
		staticentry_BillingItemLimitFactor2_FiscalPeriod = 7,
	}
}

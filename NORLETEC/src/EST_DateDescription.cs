/*
 * Date descriptions: any date (1), a range (2) or a specific billing cycle (3).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("427CE4C8-3187-4CF0-9FBC-03EB912B635E")]
	public enum EST_DateDescription
	{
		staticentry_DateDescription_AnyDate = 1,
		staticentry_DateDescription_Range = 2,
		staticentry_DateDescription_SpecificBillingCycle = 3,
	}
}

/*
 * EA GPA calculation scope: GPA is 1, year to date 2 and cumulative 3.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("1C26102B-12D4-4171-AA95-4ABA8956143C")]
	public enum EST_EACalculationGPAType
	{
		staticentry_EACalculationGPAType_GPA = 1,
		staticentry_EACalculationGPAType_YearToDate = 2,
		staticentry_EACalculationGPAType_Cumulative = 3,
	}
}

/*
 * Unit of the finance and late charge period: Months is 1 and Days is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("63997082-8AD5-4AE6-B533-7602512C5F7B")]
	public enum EST_CalcFinanceLateChargePeriodType
	{
		staticentry_CalcFinanceLateChargePeriodType_Months = 1,
		staticentry_CalcFinanceLateChargePeriodType_Days = 2,
	}
}

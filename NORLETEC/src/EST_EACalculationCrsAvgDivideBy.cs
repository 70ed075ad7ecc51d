/*
 * Divisor for an EA course average: the sum of the factors (1) or a specific value (2).
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("8670871A-C9EF-4134-89F4-BDE8BF4877B9")]
	public enum EST_EACalculationCrsAvgDivideBy
	{
		staticentry_EACalculationCrsAvgDivideBy_SumOfTheFactors = 1,
		staticentry_EACalculationCrsAvgDivideBy_SpecificValue = 2,
	}
}

/*
 * What an EA calculation adds to its result: no value (1), the sum of weights (2) or a specific
 * value (3).
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("E02155C9-7280-42CA-9C4D-DD6571D9D7EC")]
	public enum EST_EACalculationAddToResult
	{
		staticentry_EACalculationAddToResult_NoValue = 1,
		staticentry_EACalculationAddToResult_SumOfWeights = 2,
		staticentry_EACalculationAddToResult_SpecificValue = 3,
	}
}

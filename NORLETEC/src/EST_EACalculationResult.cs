/*
 * Form of an EA calculation result: grade (1) or numeric value (2).
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("3FADAA9A-2B28-4B1B-8916-B921C5AA4772")]
	public enum EST_EACalculationResult
	{
		staticentry_EACalculationResult_Grade = 1,
		staticentry_EACalculationResult_NumericValue = 2,
	}
}

/*
 * EA rank methods: Straight is 1 and Interval is 2.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("0FC98649-51EB-4963-AF21-3D12C1252813")]
	public enum EST_EACalculationRankMethod
	{
		staticentry_EACalculationRankMethod_Straight = 1,
		staticentry_EACalculationRankMethod_Interval = 2,
	}
}

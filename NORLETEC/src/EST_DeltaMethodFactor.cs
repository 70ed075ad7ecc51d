/*
 * Delta method factor: ByAmount is 1 and ByPercent is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("23F1EBDD-5194-42AA-95BF-AF055EF74020")]
	public enum EST_DeltaMethodFactor
	{
		staticentry_DeltaMethodFactor_ByAmount = 1,
		staticentry_DeltaMethodFactor_ByPercent = 2,
	}
}

/*
 * EA grade calculation input: numeric values (1) or grade values (2).
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("5A59D7EB-73BD-41E8-9B11-5EB75D30F82E")]
	public enum EST_EACalculationGradeType
	{
		staticentry_EACalculationGradeType_NumericValues = 1,
		staticentry_EACalculationGradeType_GradeValues = 2,
	}
}

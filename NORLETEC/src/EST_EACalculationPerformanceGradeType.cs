/*
 * EA performance calculation input: GPAs (1), grades (2) or skills (3).
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("022C8354-18CB-4C85-A197-81202F6A35AF")]
	public enum EST_EACalculationPerformanceGradeType
	{
		staticentry_EACalculationPerformanceGradeType_GPAs = 1,
		staticentry_EACalculationPerformanceGradeType_Grades = 2,
		staticentry_EACalculationPerformanceGradeType_Skills = 3,
	}
}

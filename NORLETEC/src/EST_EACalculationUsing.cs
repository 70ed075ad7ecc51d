/*
 * EA calculation basis: numeric grades (1) or GPA equivalents (2).
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("EE3E5E68-841A-4708-B170-7CCE1960F50E")]
	public enum EST_EACalculationUsing
	{
		staticentry_EACalculationUsing_NumericGrades = 1,
		staticentry_EACalculationUsing_GPAEquivalents = 2,
	}
}

/*
 * EA category assignment calculation: by sums (1), by factors (2) or not calculated (3).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("37259C54-EF4E-4F49-B775-3FE2ED40329D")]
	public enum EST_EAAssignCategoryCalcType
	{
		staticentry_EAAssignCategoryCalcType_Sums = 1,
		staticentry_EAAssignCategoryCalcType_Factors = 2,
		staticentry_EAAssignCategoryCalcType_NotCalculated = 3,
	}
}

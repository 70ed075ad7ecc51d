/*
 * EA attendance day weight: full day is 1 and half day is 2.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("4D524060-BC57-4B7E-ADD1-038D5E1FEF13")]
	public enum EST_EAAttendanceDayWeight
	{
		staticentry_EAAttendanceDayWeight_FullDay = 1,
		staticentry_EAAttendanceDayWeight_HalfDay = 2,
	}
}

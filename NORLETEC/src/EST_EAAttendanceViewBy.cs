/*
 * EA attendance view spans: Day is 1, Week 2, Month 4 and Range 5. No member has the value 3.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("96F58CE0-3117-4452-818B-AA4FB33E1527")]
	public enum EST_EAAttendanceViewBy
	{
		staticentry_EAAttendanceViewBy_Day = 1,
		staticentry_EAAttendanceViewBy_Week = 2,
		staticentry_EAAttendanceViewBy_Month = 4,
		staticentry_EAAttendanceViewBy_Range = 5,
	}
}

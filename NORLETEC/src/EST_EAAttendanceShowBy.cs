/*
 * EA attendance show-by choices, numbered 1 to 5: homeroom teacher, grade level, class, course and
 * query. The Guid attribute is written fully qualified.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("32524126-107A-49CB-93E3-68D69C389CF9")]
	public enum EST_EAAttendanceShowBy
	{
		staticentry_EAAttendanceShowBy_HomeroomTeacher = 1,
		staticentry_EAAttendanceShowBy_GradeLevel = 2,
		staticentry_EAAttendanceShowBy_Class = 3,
		staticentry_EAAttendanceShowBy_Course = 4,
		staticentry_EAAttendanceShowBy_Query = 5,
	}
}

/*
 * EA attendance modes: Day is 1, Student 2 and Class 3.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("728F998E-C25E-4FA2-AF0C-D5EFFCFF561E")]
	public enum EST_EAAttendanceMode
	{
		staticentry_EAAttendanceMode_Day = 1,
		staticentry_EAAttendanceMode_Student = 2,
		staticentry_EAAttendanceMode_Class = 3,
	}
}

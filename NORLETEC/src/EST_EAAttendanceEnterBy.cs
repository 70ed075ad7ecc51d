/*
 * EA attendance entry: by day (1) or by class (2).
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("683A55DE-63ED-4B8A-A44A-C89B99497B77")]
	public enum EST_EAAttendanceEnterBy
	{
		staticentry_EAAttendanceEnterBy_Day = 1,
		staticentry_EAAttendanceEnterBy_Class = 2,
	}
}

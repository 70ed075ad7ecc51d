/*
 * EA attendance code types: Absence is 1 and Tardy is 2.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("BC80314F-9650-4D11-AB1F-11988AC6E62C")]
	public enum EST_EAAttendanceCodeType
	{
		staticentry_EAAttendanceCodeType_Absence = 1,
		staticentry_EAAttendanceCodeType_Tardy = 2,
	}
}

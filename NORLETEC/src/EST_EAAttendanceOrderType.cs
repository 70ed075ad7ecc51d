/*
 * EA attendance ordering: first name (1), last name (2) or query (3).
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("AE100A27-7E02-4396-8BDC-4D7D3DFCE276")]
	public enum EST_EAAttendanceOrderType
	{
		staticentry_EAAttendanceOrderType_FirstName = 1,
		staticentry_EAAttendanceOrderType_LastName = 2,
		staticentry_EAAttendanceOrderType_Query = 3,
	}
}

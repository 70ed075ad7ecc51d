/*
 * EA action status date handling: do not change (1), clear (2) or use the date completed (3).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("20610E8D-0069-4467-A82E-52337BEC2B47")]
	public enum EST_EAActionStatusDateChanges
	{
		staticentry_EAActionStatusDateChanges_DoNotChange = 1,
		staticentry_EAActionStatusDateChanges_Clear = 2,
		staticentry_EAActionStatusDateChanges_UseDateCompleted = 3,
	}
}

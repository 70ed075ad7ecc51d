/*
 * Delta methods: Increase is 1 and Decrease is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("E50E445F-CA5C-4F2B-98A0-16DA440A5D96")]
	public enum EST_DeltaMethod
	{
		staticentry_DeltaMethod_Increase = 1,
		staticentry_DeltaMethod_Decrease = 2,
	}
}

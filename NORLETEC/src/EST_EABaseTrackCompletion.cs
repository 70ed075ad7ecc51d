/*
 * EA base track completion: All is 1 and Last is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("F8EE00D0-986F-4033-9B37-5CD408864FEF")]
	public enum EST_EABaseTrackCompletion
	{
		staticentry_EABaseTrackCompletion_All = 1,
		staticentry_EABaseTrackCompletion_Last = 2,
	}
}

/*
 * Kinds of check history entry, numbered 1 to 6: print, clear, void, post and reconcile status,
 * then check number.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("8981F783-6B50-433D-9E82-BA089CC0FCB6")]
	public enum EST_ChecksHistoryType
	{
		staticentry_ChecksHistoryType_PrintStatus = 1,
		staticentry_ChecksHistoryType_ClearStatus = 2,
		staticentry_ChecksHistoryType_VoidStatus = 3,
		staticentry_ChecksHistoryType_PostStatus = 4,
		staticentry_ChecksHistoryType_ReconcileStatus = 5,
		staticentry_ChecksHistoryType_CheckNumber = 6,
	}
}

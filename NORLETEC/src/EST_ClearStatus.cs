/*
 * Clear status: NotCleared is 1 and Cleared is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("04DB2DD4-CF82-11D3-90B4-00C04F37AA48")]
	public enum EST_ClearStatus
	{
		staticentryClearStatusNotCleared = 1,
		staticentryClearStatusCleared = 2,
	}
}

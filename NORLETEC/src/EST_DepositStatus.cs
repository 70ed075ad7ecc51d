/*
 * Deposit status: Open is 1 and Closed is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("4CE2145B-B69E-4EEA-8185-34C19EE0D806")]
	public enum EST_DepositStatus
	{
		staticentry_DepositStatus_Open = 1,
		staticentry_DepositStatus_Closed = 2,
	}
}

/*
 * Bank account status: Open is 1 and Closed is 2, so 0 matches neither.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("8E484860-C62B-11D4-91E9-00C04F37D1AC")]
	public enum EST_BankAccountStatus
	{
		staticentry_BankAccountStatus_Open = 1,
		staticentry_BankAccountStatus_Closed = 2,
	}
}

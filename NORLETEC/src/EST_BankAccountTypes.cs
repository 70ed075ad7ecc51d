/*
 * Bank account types Checking, Savings and Other, numbered 1 to 3.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("04DB2DDE-CF82-11D3-90B4-00C04F37AA48")]
	public enum EST_BankAccountTypes
	{
		staticentry_Checking = 1,
		staticentry_Savings = 2,
		staticentry_Other = 3,
	}
}

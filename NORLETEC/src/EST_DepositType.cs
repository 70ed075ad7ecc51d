/*
 * Deposit types: Regular is 1 and Automatic is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("9A90CAB4-A211-439D-8759-1261F81706C5")]
	public enum EST_DepositType
	{
		staticentry_DepositType_Regular = 1,
		staticentry_DepositType_Automatic = 2,
	}
}

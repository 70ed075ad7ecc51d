/*
 * Bank EFT status values Inactive, Prenote and EFT, numbered 1 to 3 in that order.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("88A94790-D5BD-11D4-91F6-00C04F37D1AC")]
	public enum EST_BankEFTStatus
	{
		staticentry_BankEFTStatus_Inactive = 1,
		staticentry_BankEFTStatus_Prenote = 2,
		staticentry_BankEFTStatus_EFT = 3,
	}
}

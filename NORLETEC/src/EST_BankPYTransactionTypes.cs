/*
 * PY bank transaction types numbered 8 to 10, so they do not collide with the AP values 1 to 5.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("C5E49359-0C44-4011-8035-64502C9C16FC")]
	public enum EST_BankPYTransactionTypes
	{
		staticentry_BankPYTranType_ComputerCheck = 8,
		staticentry_BankPYTranType_EFT = 9,
		staticentry_BankPYTranType_ManualCheck = 10,
	}
}

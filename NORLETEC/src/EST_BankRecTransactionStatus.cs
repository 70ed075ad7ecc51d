/*
 * Bank rec transaction status: Outstanding is 1, Cleared 2, Reconciled 3 and Voided 4. A value of
 * 0 names none of them.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("ECAA155F-3D3C-47B9-9801-AEA2E92C5C2C")]
	public enum EST_BankRecTransactionStatus
	{
		staticentry_BankRecTransactionStatus_Outstanding = 1,
		staticentry_BankRecTransactionStatus_Cleared = 2,
		staticentry_BankRecTransactionStatus_Reconciled = 3,
		staticentry_BankRecTransactionStatus_Voided = 4,
	}
}

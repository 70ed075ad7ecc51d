/*
 * Bank rec transaction flags are consecutive integers from 1 to 4, not bits. Adjustment (3) equals
 * Deposit|Payment numerically, so compare them with == rather than with bit tests.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("53B42A89-53D4-4451-8CD5-1D700B0CD9B6")]
	public enum EST_BankRecTransactionFlags
	{
		staticentry_BankRecTranSactionFlags_Deposit = 1,
		staticentry_BankRecTranSactionFlags_Payment = 2,
		staticentry_BankRecTranSactionFlags_Adjustment = 3,
		staticentry_BankRecTranSactionFlags_SpecialAdjustment = 4,
	}
}

/*
 * Bank rec transaction type: Credit is 1 and Debit is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("990ED138-8FDF-46B2-8D4D-AB2A0568EC98")]
	public enum EST_BankRecTransactionType
	{
		staticentry_BankRecTransactionType_Credit = 1,
		staticentry_BankRecTransactionType_Debit = 2,
	}
}

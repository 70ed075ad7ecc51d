/*
 * One AR bank transaction type, RefundCheck, numbered 11, after the PY values 8 to 10.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("949CEA49-BB46-4D0B-A3A8-A73780D6DF75")]
	public enum EST_BankARTransactionTypes
	{
		staticentry_BankARTranType_RefundCheck = 11,
	}
}

/*
 * SB bank transaction types RefundCheck (12) and EFT (13), numbered right after the AR value 11.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("07FEC8A1-F358-49D2-967B-4AC6CF533F6D")]
	public enum EST_BankSBTransactionTypes
	{
		staticentry_BankSBTranType_RefundCheck = 12,
		staticentry_BankSBTranType_EFT = 13,
	}
}

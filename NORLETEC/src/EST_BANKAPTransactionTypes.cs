/*
 * Numbers the AP bank transaction types from 1 to 5. The Guid attribute gives the enum a fixed COM
 * identity.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("91B8A340-D03F-11D4-91F0-00C04F37D1AC")]
	public enum EST_BANKAPTransactionTypes
	{
		staticentry_BankAPTranType_ComputerCheck = 1,
		staticentry_BankAPTranType_EFT = 2,
		staticentry_BankAPTranType_ManualCheck = 3,
		staticentry_BankAPTranType_OneTimeCheck = 4,
		staticentry_BankAPTranType_BankDraft = 5,
	}
}

/*
 * One CM bank transaction type, Adjustment, numbered 6, which falls between the AP values 1 to 5
 * and the PY values 8 to 10.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("349F5D50-D040-11D4-91F0-00C04F37D1AC")]
	public enum EST_BankCMTransactionTypes
	{
		staticentry_BankCMTranType_Adjustment = 6,
	}
}

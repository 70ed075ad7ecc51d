/*
 * Three bank cash account setup choices numbered 1 to 3: DefineAccount, DoesNotUse and Inactive.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("FE3D02A0-C62C-11D4-91E9-00C04F37D1AC")]
	public enum EST_BankCashAccountSetup
	{
		staticentry_BankCashAccountSetup_DefineAccount = 1,
		staticentry_BankCashAccountSetup_DoesNotUse = 2,
		staticentry_BankCashAccountSetup_Inactive = 3,
	}
}

/*
 * Two bank account fund indicator values: OneFund is 1 and MultipleFunds is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("13E68790-C62E-11D4-91E9-00C04F37D1AC")]
	public enum EST_BankAccountFundIndicator
	{
		staticentry_BankAccountFundIndicator_OneFund = 1,
		staticentry_BankAccountFundIndicator_MultipleFunds = 2,
	}
}

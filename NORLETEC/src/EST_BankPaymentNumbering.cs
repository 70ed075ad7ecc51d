/*
 * Two bank payment numbering modes: Startwith is 1 and SameAs is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("1F1EC0C0-D048-11D4-91F0-00C04F37D1AC")]
	public enum EST_BankPaymentNumbering
	{
		staticentry_BankPaymentNumbering_Startwith = 1,
		staticentry_BankPaymentNumbering_SameAs = 2,
	}
}

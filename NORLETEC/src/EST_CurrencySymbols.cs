/*
 * Currency symbols Dollar, Pound and Euro, numbered 1 to 3.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("983D7BB1-22BF-11D4-91CE-00C04F20CBF1")]
	public enum EST_CurrencySymbols
	{
		staticentry_CurrencySymbols_Dollar = 1,
		staticentry_CurrencySymbols_Pound = 2,
		staticentry_CurrencySymbols_Euro = 3,
	}
}

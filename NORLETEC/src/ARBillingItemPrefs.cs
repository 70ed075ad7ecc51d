/*
 * Defines one COM-visible preference key, ARBillingItemType, with value 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("628F44CB-6395-496F-BB73-D5291AC3E015")]
	public enum ARBillingItemPrefs
	{
		ARBillingItemType = 1
	}
}

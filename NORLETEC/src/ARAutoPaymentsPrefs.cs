/*
 * Defines one COM-visible preference key, ARAutoPaymentsDefaultEFTTran, numbered 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("0F3432F4-ADD6-4816-8A10-7294F54198DB")]
	public enum ARAutoPaymentsPrefs
	{
		ARAutoPaymentsDefaultEFTTran = 1
	}
}

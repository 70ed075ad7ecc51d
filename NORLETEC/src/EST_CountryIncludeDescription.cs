/*
 * Country description choice: CountryName is 1 and Abbreviation is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("40656481-6C6F-11D4-A6BB-00B0D029A7DD")]
	public enum EST_CountryIncludeDescription
	{
		staticentryCountryIncludeDescriptionCountryName = 1,
		staticentryCountryIncludeDescriptionAbbreviation = 2,
	}
}

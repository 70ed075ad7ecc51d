/*
 * Five countries numbered 1 to 5: United States, United Kingdom, Canada, Australia and New
 * Zealand.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("04DB2DD9-CF82-11D3-90B4-00C04F37AA48")]
	public enum EST_Countries
	{
		staticentryCountriesUnitedStates = 1,
		staticentryCountriesUnitedKingdom = 2,
		staticentryCountriesCanada = 3,
		staticentryCountriesAustralia = 4,
		staticentryCountriesNewZealand = 5,
	}
}

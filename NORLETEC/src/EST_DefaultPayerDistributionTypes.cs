/*
 * Default payer distribution types: Primary is 1 and BillingItemException is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("772BA6B2-8CB7-4E2E-AED0-75C61E2025EA")]
	public enum EST_DefaultPayerDistributionTypes
	{
		staticentry_DefaultPayerDistributionType_Primary = 1,
		staticentry_DefaultPayerDistributionType_BillingItemException = 2,
	}
}

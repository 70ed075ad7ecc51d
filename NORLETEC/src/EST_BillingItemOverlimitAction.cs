/*
 * Three over-limit actions for a billing item: create no charge (1), create a charge up to the
 * limit (2), or display a warning message (3).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("0A407367-7B9D-4CC1-89B0-02674E461886")]
	public enum EST_BillingItemOverlimitAction
	{
		staticentry_BillingItemOverlimitAction_DonotCreateCharge = 1,
		staticentry_BillingItemOverlimitAction_CreateChargeUptoLimit = 2,
		staticentry_BillingItemOverlimitAction_DisplayWarningMessage = 3,
	}
}

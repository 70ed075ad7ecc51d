/*
 * First billing item limit factor: ChargeForRecord is 1 and Payer is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("9E9DD9FF-5814-4323-BBF7-1FE2E817C308")]
	public enum EST_BillingItemLimitFactor1
	{
		staticentry_BillingItemLimitFactor1_ChargeForRecord = 1,
		staticentry_BillingItemLimitFactor1_Payer = 2,
	}
}

/*
 * Check types: the first six are single bits from 1 to 32, the adjustment, EFT deposit and refund
 * types run from 65 to 70, and two names share 0.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("3F2B9241-F85F-11D4-92AE-00C04F648983")]
	public enum EST_CheckTypes
	{
		staticentry_CheckTypes_ComputerCheck = 1,
		staticentry_CheckTypes_ManualCheck = 2,
		staticentry_CheckTypes_OneTimeCheck = 4,
		staticentry_CheckTypes_EFTCheck = 8,
		staticentry_CheckTypes_BankDraft = 16,
		staticentry_CheckTypes_Deposit = 32,
		/// <summary>
		/// 65 is 64|1, so a bit test against ComputerCheck (1) also matches 65, 67 and 69.
		/// </summary>
		staticentry_CheckTypes_AdjustmentTransferOut = 65,
		staticentry_CheckTypes_AdjustmentTransferIn = 66,
		staticentry_CheckTypes_AdjustmentPayment = 67,
		staticentry_CheckTypes_AdjustmentDeposit = 68,
		staticentry_CheckTypes_EFTDeposit = 69,
		staticentry_CheckTypes_RefundCheck = 70,
		// No check-type filter: the whole register of the collection's system.
		EST_CheckRegistry = 0,
		/// <summary>
		/// Shares 0 with EST_CheckRegistry, so Enum.GetName for 0 returns only one of the two
		/// names.
		/// </summary>
		eCheckPayroll = 0,
	}
}

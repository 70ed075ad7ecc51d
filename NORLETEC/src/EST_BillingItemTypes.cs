/*
 * Twelve billing item types numbered 1 to 12. The first three are automatic fee variants that
 * differ in whether the amount, the schedule or both vary. The rest name single kinds, such as
 * flat rate, per usage, refund and product.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("2605468D-3235-4D8B-998D-8AA97692B961")]
	public enum EST_BillingItemTypes
	{
		staticentry_BillingItemType_AutomaticFees_VaryAmount = 1,
		staticentry_BillingItemType_AutomaticFees_VaryAmountAndSchedule = 2,
		staticentry_BillingItemType_AutomaticFees_SingleAmountAndSchedule = 3,
		staticentry_BillingItemType_FlatRate = 4,
		staticentry_BillingItemType_PerUsage = 5,
		staticentry_BillingItemType_FinancialAid = 6,
		staticentry_BillingItemType_AdvanceDeposit = 7,
		staticentry_BillingItemType_FinanceCharge = 8,
		staticentry_BillingItemType_TRPCharge = 9,
		staticentry_BillingItemType_SalesTax = 10,
		staticentry_BillingItemType_Refund = 11,
		staticentry_BillingItemType_Product = 12,
	}
}

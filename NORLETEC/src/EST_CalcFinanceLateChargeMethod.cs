/*
 * Six finance and late charge calculation methods, numbered 1 to 6: late charge, transaction past
 * due, overall past due, loan, past-due loan and payment plan.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("99AB7B70-261A-4503-9B9C-EF60B04DAB9C")]
	public enum EST_CalcFinanceLateChargeMethod
	{
		staticentry_CalcFinanceLateChargeMethod_LateCharge = 1,
		staticentry_CalcFinanceLateChargeMethod_TranPastDue = 2,
		staticentry_CalcFinanceLateChargeMethod_OverallPastDue = 3,
		staticentry_CalcFinanceLateChargeMethod_Loan = 4,
		staticentry_CalcFinanceLateChargeMethod_PastDueLoan = 5,
		staticentry_CalcFinanceLateChargeMethod_PaymentPlan = 6,
	}
}

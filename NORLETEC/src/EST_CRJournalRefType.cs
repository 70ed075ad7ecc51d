/*
 * CR journal reference types: Payment is 1 and VoidPaymentAdjustment is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("E553992C-DD26-4443-B502-0FA2CDDB16FC")]
	public enum EST_CRJournalRefType
	{
		staticentry_CRJournalRefType_Payment = 1,
		staticentry_CRJournalRefType_VoidPaymentAdjustment = 2,
	}
}
